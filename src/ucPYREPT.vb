' Collects report selection criteria and turns them into one fixed-width request string for the
' `pyreptst` program. The criteria are a title, up to 16 sort priorities, a date range, ten
' account masks, twelve account-field ranges, a totals flag, five SSN boxes, an external reference
' length and an output format. On load, the district's account fields fill `_dtFieldData`; each
' field's row number becomes the two-digit code used for sorting and ranges. The account grid is
' then built with ten rows preset to an all-'?' mask. Clicking or pressing Enter in the grid's
' button column opens the GL account lookup, and a background worker waits for the chosen account.
' That account is then marshalled back to the UI thread and written into the current row. `Send`
' builds a command header and appends the body that `GetData` reads from the `frmReport.PYREPT`
' instance.
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls

Public Class ucPYREPT


    Private source As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""

    ' Accounts
    Private internalAcctControl As New TELTANORSystem.GUI.Controls.TELTANORAccountClass

    ' Account Lookup constants
    Const CAccountLookup = 0
    ''' <summary>
    ''' Grid column indexes; they must match the order in which `FormatMainGrid` adds the lookup
    ''' button column and the account column.
    ''' </summary>
    Const CAccount = 1

    ' Columns for the grid
    Private _LookupCol As New DataGridViewButtonColumn
    ''' <summary>
    ''' Column type that gives each grid cell the account-class editor configured through
    ''' `grdMain.GlobalAccountClass` in `SetupGridAcct`.
    ''' </summary>
    Private _AcctCol As New TELTANORSystem.GUI.Controls.TELTANORAccountClassColumn

    ' Account Variable
    Private _strDefaultAcct As String

    ' Data sets
    Private _dsDropDownLists As New System.Data.DataSet("DropDownList")
    ''' <summary>
    ''' Both tables live in `_dsDropDownLists`. `_dtFieldData` holds one row per defined account
    ''' field, and its row order fixes the sort and range codes sent by `GetData`.
    ''' </summary>
    Private _dtTotals As DataTable = _dsDropDownLists.Tables.Add("Totals")
    Friend _dtFieldData As DataTable = _dsDropDownLists.Tables.Add("FieldData")
    Private _dtFormat As New DataTable("_dtFormat")

    ''' <summary>
    ''' Order matters here. `LoadFieldList` fills `_dtFieldData` first. `FormatMainGrid` and
    ''' `SetupGridAcct` then build `_strDefaultAcct` and configure `internalAcctControl`, and
    ''' `LoadGrid` needs both to preset its ten rows.
    ''' </summary>
    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.qdateStart.ClearDate()
        Me.qdateEnd.ClearDate()
        ' Default external reference length; `ClearField` restores the same value.
        qtxtExtRefLength.Text = "6"

        Me.qbttnSortSeq.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        grdMain.FileSaveLocation = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"
        LoadFieldList()
        FormatMainGrid()
        SetupGridAcct()
        LoadGrid()
        LoadHardCodedDropDowns()
    End Sub

    Private Sub grdMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMain.KeyDown
        If e.KeyValue = Keys.Enter Then
            ' Enter in the button column opens the lookup; any exception from opening it is
            ' discarded so the keystroke does nothing visible.
            If grdMain.ColIndex = grdMain.Columns(0).Index Then
                Try
                    LaunchAccountLookup()
                Catch ex As Exception
                    ' Lob up the incorrect entry
                End Try
            End If
        End If
    End Sub
#Region " SortLookup"

    Private Sub grdMain_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseClick
        Try
            ' Any click that leaves the current column at the button column (index 0) starts the
            ' lookup.
            If grdMain.ColIndex = grdMain.Columns(0).Index Then
                ' Lob Up the accout search screen
                LaunchAccountLookup()
            End If
        Catch ex As Exception
            ' Waiting for an account is not an error condition
        End Try
    End Sub

    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)

    ''' <summary>
    ''' Called from the background worker thread, so the grid update is posted to the control's UI
    ''' thread with `BeginInvoke` instead of touching the grid directly.
    ''' </summary>
    Private Sub UpdateAccountClass(ByVal clipText As String)
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), New Object() {clipText})
        Application.DoEvents()
    End Sub

    Private Sub UpdateClipText(ByVal clipText As String)
        ' Reconfigures the scratch account control for the district and loads it from
        ' `GLLookupWrapper.AccountReturned`, reading that value again rather than using the
        ' `clipText` argument. It then stores the control's formatted (delimited) text in the
        ' Account cell of whichever row is current.
        Me.SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)
        internalAcctControl.ClipText = GLLookupWrapper.AccountReturned
        grdMain.SetCellValue(CAccount, grdMain.GetCurrentRow, internalAcctControl.FormattedText)
    End Sub

    ''' <summary>
    ''' Copies the district's account layout (field count, and each field's length, delimiter and
    ''' numeric flag) into the given account control. Any error in a step is skipped by `On Error
    ''' Resume Next`.
    ''' </summary>
    Friend Sub SetUpAccountDataEntry(ByRef actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass, ByVal Districtin As TELTANORSystem.Databases.GLDSYS.DISTRICT)
        On Error Resume Next
        With actin
            .FldCount = Districtin.AcNoFields
            ' set all fields of account Class to length, and type
            Dim intIndex As Integer
            For intIndex = 0 To Districtin.AcNoFields - 1
                ' things we need to know to put together an account class control
                ' number of fields in account field
                '  e.g. 10-00-462-011-100-001
                '       $$-##-$$$-$$$-$$$-$$$   (6 fields seperated by hyphens)
                ' length of each field - we may have variable lengths
                '  i.e. field #1 could be length 3 and field #2 could be length 2
                ' type of each field # - #'s or alpha, etc
                .FldLen(intIndex) = Districtin.AcFieldLen(intIndex)
                ' Numeric only when the district's field type is exactly "N"; every other type
                ' code makes the field non-numeric.
                .FldDelimiter(intIndex) = CChar(Districtin.AcFieldDelim(intIndex))
                .FldNumeric(intIndex) = IIf(Districtin.AcFieldType(intIndex) = "N", True, False)
            Next
            .AcctTitle = Districtin.AcctTitle
            .AllowLookUp = False
            ' Produces "AccountEntryList" + district + year, each formatted with at least two
            ' digits: district 5 and year 2024 give `AccountEntryList052024`.
            .DataName = "AccountEntryList" & String.Format("{0:00}", CInt(Districtin.No)) & String.Format("{0:00}", CInt(TELTANORClass.UserYear))
            .Setup()
        End With

    End Sub

#End Region

#Region " Load Up initial Form Data"

    ''' <summary>
    ''' Builds the two fixed drop-down lists. The totals flag offers Y/Yes and N/No and defaults to
    ''' the first entry, "Y". The optional format offers "1" and "2" and defaults to "1". `GetData`
    ''' sends each selected key as a single character.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        ' Load Totals
        With _dtTotals
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim drNewRow As DataRow
            drNewRow = .NewRow
            drNewRow("Key") = "Y"
            drNewRow("Description") = "Yes"
            .Rows.Add(drNewRow)
            drNewRow = .NewRow
            drNewRow("Key") = "N"
            drNewRow("Description") = "No"
            .Rows.Add(drNewRow)
        End With

        With qcmbTotals
            .Clear()
            .DataSource = _dtTotals
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' Selection errors are ignored, leaving the combo with whatever selection binding
                ' gave it.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        ' Load Format
        With _dtFormat
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim drNewRow As DataRow
            drNewRow = .NewRow
            drNewRow("Key") = "1"
            drNewRow("Description") = "Trailing Account Class"
            .Rows.Add(drNewRow)
            drNewRow = .NewRow
            drNewRow("Key") = "2"
            drNewRow("Description") = "Trailing Employee Name"
            .Rows.Add(drNewRow)
        End With

        With qcmbOptionalFormat
            .Clear()
            .DataSource = _dtFormat
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedValue = "1"
            Catch ex As Exception

            End Try

        End With

    End Sub

#End Region


#Region "Field Sort Lookup"

    Private Sub qbttnSortSeq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSortSeq.Click
        ' Opens the master-file selector in "sort" mode for the first six characters of the
        ' report's selected tree node. It shares `frmReport` with the selector so that the
        ' selector can work on the report form.
        Dim dialog As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "sort", "")
        dialog._frmReport = frmReport
        dialog.Show()
    End Sub

    Private Sub qbttnField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dialog As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "field", "")
        dialog._frmReport = frmReport
        dialog.Show()
    End Sub

#End Region

#Region "Send and GetData"
    ''' <summary>
    ''' Shared, so it reads the payload from the `frmReport.PYREPT` instance. The header is: command
    ''' "00", district padded to 3 digits, year to 4, site to 4, 37 spaces, then a 30-character
    ''' program name. With values that fit those widths, the header is 80 characters long and the
    ''' `GetData` body follows it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim command As String = "00"
        Dim ddi As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim year As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim progname As String = "pyreptst.!pjsch.!pact         "

        'filler is CHR$(32)
        Dim filler As String = ""
        Dim index As Integer
        For index = 1 To 37
            filler = filler & " "
        Next
        Dim data As String

        'end of prep for command line
        data = frmReport.PYREPT.GetData

        msgSend = command & ddi & year & site & filler & progname & data

    End Sub

    Private Function GetData() As String


        ' The body layout is: 30-character title, 16 two-digit sort slots, start date, end date,
        ' ten 40-character account masks, and twelve 18-character field ranges. After those come
        ' the totals flag (1), five SSN fields (9 each), the reference length (1) and the format
        ' key (1).
        Dim myStringBuilder As System.Text.StringBuilder = New System.Text.StringBuilder(4000)

        With myStringBuilder
            ' Title
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.qtxtBxRpTitle.Text.ToString, 30, " ", True))

            ' Sort
            Dim _strSorts(17) As String
            Dim index As Integer

            ' Slot N stands for the Nth field in `_dtFieldData` and holds that field's sort
            ' priority; "00" means the field is not sorted. Slot 0 and slot 17 are never sent.
            For index = 1 To 16
                _strSorts(index) = "00"
            Next

            Dim _strSort As String

            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort1.Text.ToString.ToUpper)
            ' `_strSort` is a two-digit string used as an array index. For example, typing the
            ' mnemonic of the third field into the second sort box gives "03", so `_strSorts(3)`
            ' becomes "02". If one field is typed in two boxes, the later box's priority wins.
            If _strSort <> "00" Then _strSorts(_strSort) = "01"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort2.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "02"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort3.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "03"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort4.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "04"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort5.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "05"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort6.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "06"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort7.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "07"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort8.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "08"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort9.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "09"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort10.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "10"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort11.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "11"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort12.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "12"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort13.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "13"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort14.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "14"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort15.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "15"
            _strSort = Me.GetSortValue(frmReport.PYREPT.qtxtSort16.Text.ToString.ToUpper)
            If _strSort <> "00" Then _strSorts(_strSort) = "16"


            ' Sends slots 1 through 16 in field order, not in priority order.
            For index = 1 To 16
                .Append(_strSorts(index).ToString.PadLeft(2, "0"))
            Next

            .Append(getCCYYMMDDStringFromDate(frmReport.PYREPT.qdateStart.DateOnScreen))
            .Append(getCCYYMMDDStringFromDate(frmReport.PYREPT.qdateEnd.DateOnScreen))

            ' Refelct Acct Ranges
            For index = 0 To 9
                ' Reads all ten grid rows; `LoadGrid` guarantees those rows exist. The text is
                ' loaded into the scratch account control so that `ClipText` gives the account
                ' without delimiters.
                internalAcctControl.Text = frmReport.PYREPT.grdMain.Item(CAccount, index).Value.ToString
                ' A row still equal to the all-'?' default from `SetupGridAcct` counts as unused
                ' and is sent as 40 spaces. Any other row is sent as a 40-character field filled
                ' with '?'.
                If internalAcctControl.ClipText <> _strDefaultAcct Then
                    .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(internalAcctControl.ClipText, 40, "?", True))
                Else
                    .Append(Space(40))
                End If
            Next

            ' Account Fields Ranges

            Dim _arrFieldFrom() As String = frmReport.PYREPT.UcMFAccountFields1.GetFieldValues(True)
            Dim _arrRangeFrom() As String = frmReport.PYREPT.UcMFAccountFields1.GetFromValues(True)
            Dim _arrRangeTo() As String = frmReport.PYREPT.UcMFAccountFields1.GetToValues(True)
            ' Expects at least twelve entries from each `UcMFAccountFields1` array; each entry
            ' becomes an 18-character range block via `GetFieldRange`.
            For index = 0 To 11

                .Append(GetFieldRange(_arrFieldFrom(index).ToUpper, _arrRangeFrom(index), _arrRangeTo(index)))
            Next

            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.qcmbTotals.SelectedValue.ToString, 1, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.mskSSN1.Text, 9, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.mskSSN2.Text, 9, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.mskSSN3.Text, 9, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.mskSSN4.Text, 9, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.mskSSN5.Text, 9, " ", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.qtxtExtRefLength.Text, 1, "0", True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PYREPT.qcmbOptionalFormat.SelectedValue.ToString, 1, " ", True))

        End With

        Return myStringBuilder.ToString

    End Function

    ''' <summary>
    ''' Turns a typed mnemonic into the two-digit, 1-based row number of the matching field in
    ''' `_dtFieldData`. A blank entry or no match returns "00", which the caller treats as "not
    ''' sorted". Matching is case-sensitive, so callers upper-case the input first. Because
    ''' `LoadFieldList` adds at most 16 rows, the result is never above "16".
    ''' </summary>
    Private Function GetSortValue(ByVal entry As String) As String

        Dim index As Integer

        For index = 0 To _dtFieldData.Rows.Count - 1
            If entry <> "" AndAlso entry = _dtFieldData.Rows(index).Item("Mnemonic").ToString Then
                Return (index + 1).ToString.PadLeft(2, "0")
            End If
        Next

        Return "00"

    End Function

    ''' <summary>
    ''' Returns 18 characters: the 2-digit field code plus the from and to values, each left-padded
    ''' with zeros to the field's length and then fixed to 8 characters. For example, the second
    ''' field with length 3 and a range of 7 to 42 gives "02", "007" and "042" in their 8-character
    ''' slots. A blank or unknown mnemonic gives 18 spaces.
    ''' </summary>
    Private Function GetFieldRange(ByVal entry As String, ByVal rangeFrom As String, ByVal rangeTo As String) As String

        Dim index As Integer

        For index = 0 To _dtFieldData.Rows.Count - 1
            If entry <> "" AndAlso entry = _dtFieldData.Rows(index).Item("Mnemonic").ToString Then
                Return (index + 1).ToString.PadLeft(2, "0") & _
                TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(rangeFrom.PadLeft(_dtFieldData.Rows(index).Item("Length").ToString, "0"), 8, " ", True) & _
                 TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(rangeTo.PadLeft(_dtFieldData.Rows(index).Item("Length").ToString, "0"), 8, " ", True)
            End If
        Next

        Return Space(18)

    End Function

    ''' <summary>
    ''' Formats a date as yyyymmdd, with one-digit months and days zero-padded (month 7 becomes
    ''' "07"). The sentinel 1/1/1900 gives eight spaces instead.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        GetDate = ""

        If myDate = #1/1/1900# Then
            GetDate = "        "
        Else
            ' get yyyy
            GetDate = GetDate & myDate.Year.ToString

            ' get mm
            If myDate.Month.ToString.Length < 2 Then
                GetDate = GetDate & "0" & myDate.Month.ToString
            Else
                GetDate = GetDate & myDate.Month.ToString
            End If

            ' get dd
            If myDate.Day.ToString.Length < 2 Then
                GetDate = GetDate & "0" & myDate.Day.ToString
            Else
                GetDate = GetDate & myDate.Day.ToString
            End If

        End If
    End Function

#End Region

    ''' <summary>
    ''' Resets only the tab that is showing. The selections tab gets back its format "1" and
    ''' reference length "6" defaults. The sort tab rebuilds its ten default account rows and clears
    ''' the field ranges.
    ''' </summary>
    Public Sub ClearField()
        Select Case Me.tabctrlReports.SelectedIndex
            Case 0
                ClearControls2(Me.tabReportSelections.Controls)
                Me.qcmbOptionalFormat.SelectedValue = "1"
                qtxtExtRefLength.Text = "6"
            Case 1
                ClearControls2(Me.tabSort.Controls)
                LoadGrid()
                Me.UcMFAccountFields1.ClearField()
        End Select

    End Sub

#Region "Account Lookup"
    ''' <summary>
    ''' Passes the session, district, year and site to the shared GL lookup and shows it. A nonzero
    ''' `InitLookup` result is taken to mean another lookup is already open. `BackgroundWorker2` is
    ''' started only if it is not already waiting, so repeated clicks do not start a second poller.
    ''' </summary>
    Private Sub LaunchAccountLookup()
        Cursor.Current = Cursors.WaitCursor
        frmMain.DisplayStatus("Loading account lookup")

        Application.DoEvents()

        ' Lets the lookup return the chosen account through `AccountReturned`, which
        ' `BackgroundWorker2` polls.
        GLLookupWrapper.DontReturnAcct = False

        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite
        GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORClass.UserDiNo & TELTANORClass.UserYear

        If GLLookupWrapper.InitLookup <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
        Else
            Try
                frmMain.DisplayStatus("")
                Call GLLookupWrapper.ShowLookUp(Nothing)

                If Not BackgroundWorker2.IsBusy Then
                    BackgroundWorker2.RunWorkerAsync()
                End If

            Catch ex As Exception
                ' Something happened while showing the GL lookup so just exit
            End Try
        End If


        frmMain.DisplayStatus("")
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
#End Region

    ''' <summary>
    ''' Runs off the UI thread. It checks `AccountReturned` every 100 ms until it holds non-blank
    ''' text, then hands off to `UpdateAccountClass`. Apart from an exception, nothing ends the wait
    ''' except a returned account.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Dim clipText As String = ""
            Do While clipText.Trim.Length <= 0
                clipText = GLLookupWrapper.AccountReturned
                Threading.Thread.Sleep(100)
            Loop

            UpdateAccountClass(clipText)

        Catch ex As Exception
            ' Something happened.  Just exit the routine

        End Try

    End Sub

#Region "Load Grid"

    ''' <summary>
    ''' Adds one row for each non-blank account field id among the district's 16 slots, and only
    ''' when a district was found. Row order therefore follows the slot order of the non-blank ids,
    ''' and that row order defines the codes used by `GetSortValue` and `GetFieldRange`.
    ''' </summary>
    Private Sub LoadFieldList()
        With _dtFieldData
            .Clear()
            .Columns.Add("Position", Type.GetType("System.Int16"))
            .Columns.Add("Mnemonic", Type.GetType("System.String"))
            .Columns.Add("Length", Type.GetType("System.Int16"))
            qlstBxFields.Items.Clear()
            If _booDistrictFound Then
                Dim index As Integer
                Dim line As String
                Dim mnemonic As String
                Dim drtemp As DataRow
                For index = 0 To 15
                    mnemonic = ""
                    ' An id not found in `dctMFieldMaster` still gets a row and a list entry, but
                    ' with a blank mnemonic. That field can never be matched, because both lookups
                    ' skip blank entries.
                    If Not CurrentDistRecord.AcFieldId(index).Trim = "" Then
                        If dctMFieldMaster.ContainsKey(CurrentDistRecord.AcFieldId(index).Trim) Then
                            Dim ifieldmaster As IMasterfileRetriever = dctMFieldMaster.Item(CurrentDistRecord.AcFieldId(index).Trim)
                            Dim fieldmaster As TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER = CType(ifieldmaster, TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER)
                            mnemonic = fieldmaster.FieldMnemonic
                        End If
                        line = mnemonic & "=" & CurrentDistRecord.AcFieldId(index)
                        qlstBxFields.Items.Add(line)
                        drtemp = _dtFieldData.NewRow
                        drtemp.Item("Position") = index
                        drtemp.Item("Mnemonic") = mnemonic
                        drtemp.Item("Length") = CurrentDistRecord.AcFieldLen(index)
                        _dtFieldData.Rows.Add(drtemp)
                    End If
                Next
                ' Shares the same table with the account-fields control, which supplies the field
                ' names and ranges that `GetData` reads.
                UcMFAccountFields1.CurrDataTable = _dtFieldData
            End If
        End With

    End Sub

    ''' <summary>
    ''' Adds the button column and then the account column, so their indexes match `CAccountLookup`
    ''' and `CAccount`. `SetupGridAcct` runs before the account column is added so that the column
    ''' picks up the configured account layout.
    ''' </summary>
    Private Sub FormatMainGrid()
        With grdMain

            .GridFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .HeaderFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

            ' The look up button
            .Columns.Add(_LookupCol)
            .Columns(CAccountLookup).Name = "AcctLookup"
            .Columns(CAccountLookup).HeaderText = ""
            .Columns("AcctLookup").Width = 20
            .Columns("AcctLookup").ReadOnly = False
            .Columns("AcctLookup").Visible = True
            .Columns("AcctLookup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            SetupGridAcct()
            .Columns.Add(_AcctCol)
            .Columns(CAccount).Name = "Account"
            If Not _booDistrictFound Then
                .Columns(CAccount).HeaderText = "Account"
            Else
                ' When a district is loaded, the header uses the district's account title;
                ' `grdMain_Paint` widens the column if that title is longer than the 300-pixel
                ' default.
                .Columns(CAccount).HeaderText = CurrentDistRecord.AcctTitle
            End If
            .Columns("Account").Width = 300
            .Columns("Account").Visible = True
            .Columns("Account").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Account").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

        End With

    End Sub

    ''' <summary>
    ''' Configures the grid's shared account editor from `CurrentDistRecord`. Every field gets '?'
    ''' as its fill character, and a '?' is added to `_strDefaultAcct` for each position. Two fields
    ''' of lengths 2 and 3 give "?????", the "no account entered" value that `GetData` compares
    ''' against.
    ''' </summary>
    Private Sub SetupGridAcct()
        ' Cannot currently use Me.grdMain.setup. 

        Me.grdMain.GlobalAccountClass.ClearAcctInfo()

        Me.grdMain.GlobalAccountClass.AllowQuestionMark = True
        Me.grdMain.GlobalAccountClass.AllowLookUp = False
        Me.grdMain.GlobalAccountClass.AllowDropList = False
        Me.grdMain.GlobalAccountClass.FldCount = CurrentDistRecord.AcNoFields
        Dim intIndex As Integer
        Dim intJndex As Integer
        _strDefaultAcct = ""

        For intIndex = 0 To CurrentDistRecord.AcNoFields - 1
            Me.grdMain.GlobalAccountClass.FldLen(intIndex) = CurrentDistRecord.AcFieldLen(intIndex)
            For intJndex = 1 To CurrentDistRecord.AcFieldLen(intIndex)
                _strDefaultAcct = _strDefaultAcct & "?"
            Next
            Me.grdMain.GlobalAccountClass.FldDelimiter(intIndex) = CChar(CurrentDistRecord.AcFieldDelim(intIndex))
            Me.grdMain.GlobalAccountClass.FldDefaultFillChar(intIndex) = CChar("?")
            ' Only type "A" (in any case) is alphanumeric; every other type code is numeric. This
            ' differs from `SetUpAccountDataEntry`, which treats only "N" as numeric.
            If UCase(CurrentDistRecord.AcFieldType(intIndex)) = "A" Then
                Me.grdMain.GlobalAccountClass.FldNumeric(intIndex) = False
            Else
                Me.grdMain.GlobalAccountClass.FldNumeric(intIndex) = True
            End If
        Next


        Dim strDef As String = ""

        ' Presets the whole account class to spaces, as long as the district's total account
        ' length.
        strDef = strDef.PadRight(CurrentDistRecord.AcctclassLen, " "c)
        Me.grdMain.GlobalAccountClass.FldPresetAllFields = strDef
        Me.grdMain.GlobalAccountClass.Setup()
        Me.grdMain.GlobalGLDSYSDistrict = CurrentDistRecord
        ' Keeps the scratch control used by `GetData` and `UpdateClipText` in the same layout as
        ' the grid editor.
        SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)
    End Sub

    ''' <summary>
    ''' Always rebuilds exactly ten rows, each showing the formatted all-'?' default mask; `GetData`
    ''' reads rows 0 to 9 without checking the count.
    ''' </summary>
    Private Sub LoadGrid()
        Dim i As Integer = 0
        grdMain.ClearGrid()
        For i = 0 To 9
            Me.grdMain.AddRow()
            grdMain.SetCellValue(CAccount, i, internalAcctControl.FormatAcct(_strDefaultAcct))
        Next

    End Sub
#End Region
    Private Sub txtRange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Allows digits and backspace (character code 8) and suppresses every other key.
        If Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.KeyChar = Nothing
        End If
    End Sub

    ''' <summary>
    ''' On every repaint, measures the Account header in the grid font. If the header is wider than
    ''' 300 pixels, widens the column to fit and resizes the grid to the button column width plus
    ''' the account column width, the row header width and 2 pixels.
    ''' </summary>
    Private Sub grdMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grdMain.Paint
        Dim TextFont As Font = New Font("Courier New", 9)
        Dim MeasureString As SizeF = New SizeF()
        MeasureString = e.Graphics.MeasureString(grdMain.Columns(CAccount).HeaderText, TextFont)
        TextFont.Dispose()
        If CInt(MeasureString.Width) > 300 Then
            grdMain.Columns("Account").Width = CInt(MeasureString.Width)
            Me.grdMain.Width = grdMain.Columns(CAccountLookup).Width + grdMain.Columns(CAccount).Width + grdMain.RowHeadersWidth + 2
        End If

    End Sub


End Class
