' Builds a report-request panel. On load it reads the BNRQST entry of the user security records,
' lays out a 16-by-7 grid of file names, binds the Yes/No and detail-level combos, and fills six
' district combos in matching order. The List Files button sends a request through the HR socket
' proxy, then spins on Application.DoEvents until ProcessFiles or HandleTimeout clears
' _IsSearching; meanwhile ProcessFiles writes the returned names into the grid row by row,
' stopping at 112. Send and GetData then turn the choices on the frmReport.PAY329 instance into
' one fixed-width request string, with widths chosen by whether the server data type is QDBI.
' ClearField resets every input to the defaults that GetUserSec and LoadDistrictDropdown set.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetShared
Imports TELTANORSystem.GUI
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports System.Text
Imports System.Math

Public Class ucPAY329
    Private source As String
    ''' <summary>
    ''' Set True before the file-list command is sent and cleared by ProcessFiles on status 03 or
    ''' 04, or by HandleTimeout; qbttnListFiles_Click pumps messages until it drops.
    ''' </summary>
    Private _IsSearching As Boolean = False
    ''' <summary>
    ''' Polled after _IsSearching by the click handler and cleared by the same callbacks.
    ''' </summary>
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""
    Private holdLDistrictName As String
    ''' <summary>
    ''' Count of file names placed in the grid during the current listing; ProcessFiles caps it at
    ''' 112, the 16 rows by 7 columns that FormatFileGrid builds.
    ''' </summary>
    Private _intFilesFound As Integer
    ''' <summary>
    ''' Set when the server returns more names than fit; the click handler shows a message once the
    ''' wait loops end.
    ''' </summary>
    Private _booFilesFound112 As Boolean
    ''' <summary>
    ''' Row cursor for the next cell ProcessFiles fills; together with _intColCount it walks the
    ''' grid left to right, then down.
    ''' </summary>
    Private _intRowCount As Integer
    Private _intColCount As Integer
    Private _strCallType As String

    ''' <summary>
    ''' Parameter string from the BNRQST security record, at least 60 characters once GetUserSec has
    ''' run. Positions 0-1 give the default file mnemonic, position 2 is a flag sent in the request
    ''' and tested for "1", and position 3 is the default mask letter.
    ''' </summary>
    Friend usersecBNRQST As String
    ''' <summary>
    ''' Index of the logon district in the district combos. It is set only for the pay329ld tree
    ''' selection and is otherwise 0 (All Districts); ClearField returns every district combo to it.
    ''' </summary>
    Private intLogonDist As Integer

    'Grid cells
    Private _LookupCol As New DataGridViewButtonColumn
    Private _AcctCol As New TELTANORSystem.GUI.Controls.TELTANORAccountClassColumn
    Private _textCol1 As New DataGridViewTextBoxColumn
    Private _textCol2 As New DataGridViewTextBoxColumn
    Private _textCol3 As New DataGridViewTextBoxColumn
    Private _textCol4 As New DataGridViewTextBoxColumn
    Private _textCol5 As New DataGridViewTextBoxColumn
    Private _textCol6 As New DataGridViewTextBoxColumn
    Private _textCol7 As New DataGridViewTextBoxColumn

    Private _strDefaultAcct As String

    ''' <summary>
    ''' Holds the Yes/No and detail tables that LoadHardCodedDropDowns fills and binds.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtIncludeCancelled As DataTable = _dsDropDownLists.Tables.Add("Include")
    Private _dtInterpret As DataTable = _dsDropDownLists.Tables.Add("Interpret")
    Private _dtIncludePR As DataTable = _dsDropDownLists.Tables.Add("IncludePR")
    Private _dtDetail As DataTable = _dsDropDownLists.Tables.Add("Detail")

    ''' <summary>
    ''' Order matters here. The mask combo gets a default before GetUserSec may override it, and the
    ''' grid and combos are loaded before LoadDistrictDropdown selects the logon district. The 8 or
    ''' 6 character date limits match the date widths GetData sends.
    ''' </summary>
    Private Sub ucBM0210_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            qtxtHistoryFrom.MaxLength = 8
            qtxtHistoryTo.MaxLength = 8
        Else
            qtxtHistoryFrom.MaxLength = 6
            qtxtHistoryTo.MaxLength = 6
        End If
        qcmbBxSsnMask.SelectedIndex = 0

        GetUserSec()
        FormatFileGrid()
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        ' For the pay329ld selection the district combos stay fixed on the logon district that
        ' LoadDistrictDropdown selected.
        If frmReport.selTree = "pay329ld" Then
            qcmbDistrict.Enabled = False
            qcmbSSNDi1.Enabled = False
            qcmbSSNDi2.Enabled = False
            qcmbSSNDi3.Enabled = False
            qcmbSSNDi4.Enabled = False
            qcmbSSNDi5.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Finds the BNRQST entry among all user security records and uses its parameters to preset the
    ''' file mnemonic and the mask combo.
    ''' </summary>
    Private Sub GetUserSec()
        Dim _NotifyUserSecurity As Boolean = False

        Dim _Dictionary As New Dictionary(Of String, IMasterfileRetriever)

        _Dictionary = QSSXDSProxy.USERSECRequestAll(New Databases.QSSCUSTM.USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, _NotifyUserSecurity)

        usersecBNRQST = ""
        For Each kvpEntry In _Dictionary
            ' Each key is fit to 8 characters and trimmed, so only a key equal to BNRQST after
            ' trimming matches.
            If CoreRoutines.GetFixedLengthString(kvpEntry.Key.Trim, 8, CChar(Space(1)), True).Trim = "BNRQST" Then
                ' Parms is fit to 70 characters and appended, so with more than one matching key
                ' the fixed positions read below still come from the first record.
                usersecBNRQST &= CoreRoutines.GetFixedLengthString(DirectCast(kvpEntry.Value, Databases.QSSCUSTM.USERSEC256).Parms, 70, _
                                                                   CChar(Space(1)), True)
                If usersecBNRQST.Substring(0, 2) <> "  " Then
                    qtxtFileMnemonic.Text = usersecBNRQST.Substring(0, 2)
                Else
                    qtxtFileMnemonic.Text = "PE"
                End If
                ' A blank fourth character leaves the mask combo at its default; otherwise the
                ' uppercased letter is selected, and any exception from that is ignored.
                If usersecBNRQST.Substring(3, 1).Trim <> "" Then
                    Try
                        qcmbBxSsnMask.SelectedItem = usersecBNRQST.Substring(3, 1).ToUpper
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next

        ' Without a BNRQST record the string becomes 60 spaces, so the Substring calls at
        ' positions 0 to 3 in ClearField, GetData and the click handler still have characters to
        ' read.
        If usersecBNRQST = "" Then
            usersecBNRQST = Space(60)
            qtxtFileMnemonic.Text = "PE"
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the file grid from scratch with seven editable columns and 16 empty rows, giving
    ''' the 112 cells that GetData reads and ProcessFiles fills. It runs on load, before each
    ''' listing and from ClearField, so earlier entries are discarded each time.
    ''' </summary>
    Private Sub FormatFileGrid()
        With qgrdFiles
            .Columns.Clear()
            .Rows.Clear()
            .ClearGrid()

            ' Cell input width matches the account length ProcessFiles uses to split server data:
            ' 10 for QDBI, 8 otherwise.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                _textCol1.MaxInputLength = 10
                _textCol2.MaxInputLength = 10
                _textCol3.MaxInputLength = 10
                _textCol4.MaxInputLength = 10
                _textCol5.MaxInputLength = 10
                _textCol6.MaxInputLength = 10
                _textCol7.MaxInputLength = 10
            Else
                _textCol1.MaxInputLength = 8
                _textCol2.MaxInputLength = 8
                _textCol3.MaxInputLength = 8
                _textCol4.MaxInputLength = 8
                _textCol5.MaxInputLength = 8
                _textCol6.MaxInputLength = 8
                _textCol7.MaxInputLength = 8
            End If
            ' The same column objects are re-added after Columns.Clear on every call; each is
            ' named by index and then addressed by that name.
            .Columns.Add(_textCol1)
            .Columns(0).Name = "ColOne"
            .Columns(0).HeaderText = ""
            .Columns("ColOne").Width = 100
            .Columns("ColOne").ReadOnly = False
            .Columns("ColOne").Visible = True
            .Columns("ColOne").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol2)
            .Columns(1).Name = "ColTwo"
            .Columns(1).HeaderText = ""
            .Columns("ColTwo").Width = 100
            .Columns("ColTwo").ReadOnly = False
            .Columns("ColTwo").Visible = True
            .Columns("ColTwo").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol3)
            .Columns(2).Name = "ColThree"
            .Columns(2).HeaderText = ""
            .Columns("ColThree").Width = 100
            .Columns("ColThree").ReadOnly = False
            .Columns("ColThree").Visible = True
            .Columns("ColThree").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol4)
            .Columns(3).Name = "ColFour"
            .Columns(3).HeaderText = ""
            .Columns("ColFour").Width = 100
            .Columns("ColFour").ReadOnly = False
            .Columns("ColFour").Visible = True
            .Columns("ColFour").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol5)
            .Columns(4).Name = "ColFive"
            .Columns(4).HeaderText = ""
            .Columns("ColFive").Width = 100
            .Columns("ColFive").ReadOnly = False
            .Columns("ColFive").Visible = True
            .Columns("ColFive").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol6)
            .Columns(5).Name = "ColSix"
            .Columns(5).HeaderText = ""
            .Columns("ColSix").Width = 100
            .Columns("ColSix").ReadOnly = False
            .Columns("ColSix").Visible = True
            .Columns("ColSix").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(_textCol7)
            .Columns(6).Name = "ColSeven"
            .Columns(6).HeaderText = ""
            .Columns("ColSeven").Width = 100
            .Columns("ColSeven").ReadOnly = False
            .Columns("ColSeven").Visible = True
            .Columns("ColSeven").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter


            ' 0 To 15 adds 16 rows, and 16 x 7 = 112, the file limit used in GetData and
            ' ProcessFiles.
            For I As Integer = 0 To 15
                .AddRow()
            Next
        End With
    End Sub

    ''' <summary>
    ''' Builds the Yes/No table and the detail-level table and binds them to four combos, each
    ''' starting on its first row. Clear removes only rows, so a second call would try to add the
    ''' Key column again; it runs once, from Load.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With _dtIncludeCancelled
            .Clear()
            .Columns.Add("Key", GetType(System.String))
            .Columns.Add("Description", GetType(System.String))
            Dim NewRow As DataRow = .NewRow
            NewRow.Item("Key") = "Y"
            NewRow.Item("Description") = "Yes"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Key") = "N"
            NewRow.Item("Description") = "No"
            .Rows.Add(NewRow)
        End With

        ' The copies give each combo its own table, so a selection in one combo does not move the
        ' position of another bound to the same source.
        _dtInterpret = _dtIncludeCancelled.Copy
        _dtIncludePR = _dtIncludeCancelled.Copy

        With qcmbIncludeCancelled
            .Clear()
            .DataSource = _dtIncludeCancelled
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Index 0 is the Yes row; any exception from setting it is ignored.
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
        With qcmbInterpretDate
            .Clear()
            .DataSource = _dtInterpret
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
        With qcmbIncludeTransfers
            .Clear()
            .DataSource = _dtIncludePR
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' GetData sends the key "1" or "2", not the description.
        With _dtDetail
            .Clear()
            .Columns.Add("Key", GetType(System.String))
            .Columns.Add("Description", GetType(System.String))
            Dim NewRow As DataRow = .NewRow
            NewRow.Item("Key") = "1"
            NewRow.Item("Description") = "Worker's Comp Detail"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Key") = "2"
            NewRow.Item("Description") = "Worker's Comp Summary"
            .Rows.Add(NewRow)
        End With

        With qcmbDetailLevel
            .Clear()
            .DataSource = _dtDetail
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Fills qcmbDistrict and the five per-row district combos with the same items in the same
    ''' order, so one index means the same district in all six; ClearField and the pay329ld
    ''' selection rely on that.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim LDistrictCode As String = Nothing
        Dim strB As New StringBuilder
        With qcmbDistrict
            .Items.Clear()
            ' The six leading spaces matter: GetData takes the first 2 or 3 characters of the
            ' selected item as the district code, and for this item they are blank.
            LDistrictCode = "      All Districts"
            .Items.Add(LDistrictCode)
            qcmbSSNDi1.AddItem(LDistrictCode)
            qcmbSSNDi2.AddItem(LDistrictCode)
            qcmbSSNDi3.AddItem(LDistrictCode)
            qcmbSSNDi4.AddItem(LDistrictCode)
            qcmbSSNDi5.AddItem(LDistrictCode)
            For Each _kvpEntry In EntryPoint._DistrictDictionary
                ' Remembers the logon district's name whether or not that district passes the
                ' allowed check below.
                If DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).No = TELTANORClass.UserDiNo Then
                    holdLDistrictName = DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).Name
                End If
                ' A district is listed when IsDistrictAllowed accepts it or when it is the logon
                ' district; the empty Then branch skips the rest. The Contains check keeps a
                ' repeated number-name pair from being added twice.
                If IsDistrictAllowed(DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).No) = False And DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).No <> TELTANORClass.UserDiNo Then
                Else
                    LDistrictCode = DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).No & " - " & DirectCast(_kvpEntry.Value, Databases.PERPAY.DISTRICT).Name
                    If Not .Items.Contains(LDistrictCode) Then
                        .Items.Add(LDistrictCode)
                        qcmbSSNDi1.AddItem(LDistrictCode)
                        qcmbSSNDi2.AddItem(LDistrictCode)
                        qcmbSSNDi3.AddItem(LDistrictCode)
                        qcmbSSNDi4.AddItem(LDistrictCode)
                        qcmbSSNDi5.AddItem(LDistrictCode)
                    End If
                End If
            Next
            ' When no district qualified, the logon district is added so there is a choice besides
            ' All Districts.
            If .Items.Count = 1 Then
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi1.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi2.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi3.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi4.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi5.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If
            ' Every combo starts on All Districts, and intLogonDist stays 0 in that case.
            .SelectedIndex = 0
            qcmbSSNDi1.SelectedIndex = 0
            qcmbSSNDi2.SelectedIndex = 0
            qcmbSSNDi3.SelectedIndex = 0
            qcmbSSNDi4.SelectedIndex = 0
            qcmbSSNDi5.SelectedIndex = 0

            intLogonDist = 0
            Dim intNextDist As Integer = -1
            ' For pay329ld, the first item starting with the logon number followed by " - " is
            ' selected in all six combos and its index saved; Exit Sub leaves the whole method on
            ' that match.
            If frmReport.selTree = "pay329ld" Then
                For Loopy As Integer = 0 To .Items.Count - 1
                    If CType(.Items(Loopy), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = Loopy
                        qcmbSSNDi1.SelectedIndex = Loopy
                        qcmbSSNDi2.SelectedIndex = Loopy
                        qcmbSSNDi3.SelectedIndex = Loopy
                        qcmbSSNDi4.SelectedIndex = Loopy
                        qcmbSSNDi5.SelectedIndex = Loopy
                        intNextDist = Loopy
                        intLogonDist = Loopy
                        Exit Sub
                    End If
                Next
                ' With no match yet, the logon district is appended and the same search runs
                ' again, which now finds at least the new entry.
                If intNextDist < 0 Then
                    .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    qcmbSSNDi1.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    qcmbSSNDi2.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    qcmbSSNDi3.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    qcmbSSNDi4.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    qcmbSSNDi5.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    For Loopy As Integer = 0 To .Items.Count - 1
                        If CType(.Items(Loopy), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                            .SelectedIndex = Loopy
                            qcmbSSNDi1.SelectedIndex = Loopy
                            qcmbSSNDi2.SelectedIndex = Loopy
                            qcmbSSNDi3.SelectedIndex = Loopy
                            qcmbSSNDi4.SelectedIndex = Loopy
                            qcmbSSNDi5.SelectedIndex = Loopy
                            intNextDist = Loopy
                            intLogonDist = Loopy
                            Exit Sub
                        End If
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds msgSend from "00", the district number left-padded with zeros to 3 (7 becomes 007),
    ''' the year to 4, the site to 4, 37 spaces, the fixed 30-character task string, then the block
    ''' from GetData on frmReport.PAY329. PadLeft never shortens a value, so a longer value widens
    ''' the header and shifts everything after it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim I As Integer
        Dim strType As String = "00"
        Dim strDistrict As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strOpir As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strModtsk As String = "pay329st.!pjsch.!pact         "
        Dim strFilter As String = ""
        For I = 1 To 37
            strFilter &= " "
        Next
        Dim strLimit As String = frmReport.PAY329.GetData()
        msgSend = strType & strDistrict & strYear & strOpir & strFilter & strModtsk & strLimit
    End Sub

    ''' <summary>
    ''' Produces the fixed-position parameter block: 2 spaces, 30-character title, district code,
    ''' the usersecBNRQST flag, literal "1", the cancelled and detail keys, from and to dates, 2
    ''' spaces, 112 file slots, the transfers key, the mask letter and five district-plus-value
    ''' blocks. Under QDBI the district, date, file and block widths are 3, 8, 10 and 12, against 2,
    ''' 6, 8 and 11 otherwise.
    ''' </summary>
    Private Function GetData() As String
        Dim strB As New StringBuilder(4000)
        Dim strDtHFr As String
        Dim strDtHTo As String
        Dim I, J As Integer
        Dim intFileCount As Integer = 0
        With strB
            .Append(Space(2))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qtxtBxRpTitle.Text.ToString, 30, _
                                                      " "c, True))
            ' The item "12 - Name" gives "12 ", trimmed to "12" and fit to width 3 with '0' as
            ' fill under QDBI; otherwise the first two characters "12" are used. All Districts
            ' yields only spaces here.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbDistrict.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                           3, _
                                                           "0"c, False))
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), _
                                                           2, _
                                                           " "c, False))
            End If
            ' This is the same position-2 flag the click handler tests for "1", sent as one
            ' character.
            .Append(usersecBNRQST.Substring(2, 1))
            .Append("1")

            ' These are the bound Key values, Y/N and 1/2, one character each.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbIncludeCancelled.SelectedValue.ToString, 1, _
                                                       " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbDetailLevel.SelectedValue.ToString, 1, _
                                                       " "c, True))
            strDtHFr = FormatDate(qtxtHistoryFrom.Text)
            strDtHTo = FormatDate(qtxtHistoryTo.Text)
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                .Append(CoreRoutines.GetFixedLengthString(strDtHFr, 8, _
                                                           " "c, True))
                .Append(CoreRoutines.GetFixedLengthString(strDtHTo, 8, _
                                                           " "c, True))
            Else
                .Append(CoreRoutines.GetFixedLengthString(strDtHFr, 6, _
                                                           " "c, True))
                .Append(CoreRoutines.GetFixedLengthString(strDtHTo, 6, _
                                                           " "c, True))
            End If
            .Append(Space(2))
            ' Cells are read row by row, left to right, and empty cells are skipped, so names pack
            ' into consecutive slots. A name in row 0 column 0 and one in row 2 column 3 become
            ' slots 1 and 2. An exception on a cell skips only that cell. QDBI names are
            ' uppercased.
            intFileCount = 0
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                For I = 0 To 15
                    For J = 0 To 6
                        Try
                            If frmReport.PAY329.qgrdFiles.GetCellValue(J, I) IsNot Nothing Then
                                If frmReport.PAY329.qgrdFiles.GetCellValue(J, I).ToString.Trim <> "" Then
                                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qgrdFiles.GetCellValue(J, I).ToString.ToUpper, 10, _
                                                                           " "c, True))
                                    intFileCount += 1
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                Next
            Else
                ' Same packing with 8-character slots; here names are sent as typed, without
                ' uppercasing.
                For I = 0 To 15
                    For J = 0 To 6
                        Try
                            If frmReport.PAY329.qgrdFiles.GetCellValue(J, I) IsNot Nothing Then
                                If frmReport.PAY329.qgrdFiles.GetCellValue(J, I).ToString.Trim <> "" Then

                                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qgrdFiles.GetCellValue(J, I).ToString, 8, _
                                                                               " "c, True))
                                    intFileCount += 1
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                Next
            End If
            ' Remaining slots up to 112 are filled with $NULL padded to the slot width of 10 or 8;
            ' with 3 names entered, 109 $NULL slots follow. The grid has only 112 cells, so the
            ' count cannot pass 112.
            For I = intFileCount + 1 To 112
                If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                    .Append("$NULL     ")
                Else
                    .Append("$NULL   ")
                End If
            Next
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbIncludeTransfers.SelectedValue.ToString, 1, _
                                                       " "c, True))
            ' The mask letter is the selected item itself, not a bound value.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbBxSsnMask.SelectedItem.ToString, 1, _
                                                       " "c, True))
            ' Each of the five blocks is all spaces when its masked field is blank; otherwise it
            ' is the district code from its own combo followed by the value fit to 9 characters.
            ' Both forms are 12 wide (3 + 9), so later offsets never shift.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                If frmReport.PAY329.mskSSN1.Text.Trim = "" Then
                    .Append(Space(12))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi1.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                                3, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN1.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN2.Text.Trim = "" Then
                    .Append(Space(12))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi2.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                                3, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN2.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN3.Text.Trim = "" Then
                    .Append(Space(12))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi3.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                                3, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN3.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN4.Text.Trim = "" Then
                    .Append(Space(12))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi4.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                                3, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN4.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN5.Text.Trim = "" Then
                    .Append(Space(12))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi5.SelectedItem.ToString.Substring(0, 3).Trim, _
                                                                3, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN5.Text, 9, _
                                                               " "c, True))
                End If
            Else
                ' Same five blocks, each 11 wide, with a 2-character district code taken from the
                ' first two characters of each combo item.
                If frmReport.PAY329.mskSSN1.Text.Trim = "" Then
                    .Append(Space(11))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi1.SelectedItem.ToString.Substring(0, 2).Trim, _
                                                                2, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN1.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN2.Text.Trim = "" Then
                    .Append(Space(11))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi2.SelectedItem.ToString.Substring(0, 2).Trim, _
                                                                2, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN2.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN3.Text.Trim = "" Then
                    .Append(Space(11))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi3.SelectedItem.ToString.Substring(0, 2).Trim, _
                                                                2, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN3.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN4.Text.Trim = "" Then
                    .Append(Space(11))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi4.SelectedItem.ToString.Substring(0, 2).Trim, _
                                                                2, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN4.Text, 9, _
                                                               " "c, True))
                End If
                If frmReport.PAY329.mskSSN5.Text.Trim = "" Then
                    .Append(Space(11))
                Else
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.qcmbSSNDi5.SelectedItem.ToString.Substring(0, 2).Trim, _
                                                                2, _
                                                                "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.PAY329.mskSSN5.Text, 9, _
                                                               " "c, True))
                End If
            End If
        End With
        Return strB.ToString
    End Function
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim strDate As String = ""
        If myDate = #1/1/1900# Then
            strDate = "        "
        Else
            strDate = strDate & myDate.Year.ToString
            If myDate.Month.ToString.Length < 2 Then
                strDate = strDate & "0" & myDate.Month.ToString
            Else
                strDate = strDate & myDate.Month.ToString
            End If
            If myDate.Day.ToString.Length < 2 Then
                strDate = strDate & "0" & myDate.Day.ToString
            Else
                strDate = strDate & myDate.Day.ToString
            End If
        End If
        Return strDate
    End Function

    ''' <summary>
    ''' Resets every input to its load-time default: mnemonic and mask come from usersecBNRQST as in
    ''' GetUserSec, district combos return to intLogonDist, and the grid is rebuilt empty.
    ''' GetUserSec and LoadDistrictDropdown must have run first, since this reads positions 0 to 3
    ''' of usersecBNRQST and selects by index.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        ' Setting the first item before reading position 3 means a blank fourth character still
        ' leaves a selection.
        qcmbBxSsnMask.SelectedIndex = 0
        If usersecBNRQST.Substring(0, 2) <> "  " Then
            qtxtFileMnemonic.Text = usersecBNRQST.Substring(0, 2)
        Else
            qtxtFileMnemonic.Text = "PE"
        End If
        If usersecBNRQST.Substring(3, 1).Trim <> "" Then
            Try
                qcmbBxSsnMask.SelectedItem = usersecBNRQST.Substring(3, 1).ToUpper
            Catch ex As Exception
            End Try
        End If
        qcmbDistrict.SelectedIndex = intLogonDist
        qcmbDetailLevel.SelectedIndex = 0
        qcmbIncludeCancelled.SelectedIndex = 0
        qtxtHistoryFrom.Text = ""
        qtxtHistoryTo.Text = ""
        qcmbInterpretDate.SelectedIndex = 0
        qcmbIncludeTransfers.SelectedIndex = 0
        qcmbSSNDi1.SelectedIndex = intLogonDist
        qcmbSSNDi2.SelectedIndex = intLogonDist
        qcmbSSNDi3.SelectedIndex = intLogonDist
        qcmbSSNDi4.SelectedIndex = intLogonDist
        qcmbSSNDi5.SelectedIndex = intLogonDist
        mskSSN1.Text = ""
        mskSSN2.Text = ""
        mskSSN3.Text = ""
        mskSSN4.Text = ""
        mskSSN5.Text = ""
        FormatFileGrid()
    End Sub
    ''' <summary>
    ''' Requests the list of history files for the mnemonic and date range and fills the grid with
    ''' the result, keeping the form disabled until the server finishes.
    ''' </summary>
    Private Sub qbttnListFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnListFiles.Click
        Dim strDtHTo As String
        Dim strEBYR As String
        Dim strDtHFr As String
        ' When interpret is Y and PAY328CheckDates returns True, the empty Then branch means
        ' nothing is sent; every other case goes on to the request.
        If qcmbInterpretDate.SelectedValue.ToString = "Y" And frmReport.PAY328CheckDates(qtxtHistoryFrom, qtxtHistoryTo, qcmbInterpretDate.SelectedValue.ToString, usersecBNRQST.Substring(2, 1)) Then
        Else
            ' Disabling the control matters because the DoEvents loops below keep processing input
            ' while the request is pending.
            Me.Enabled = False
            FormatFileGrid()
            _strCallType = "files"
            strEBYR = " "
            ' A "1" at position 2 of usersecBNRQST sends Y as the last character of the request;
            ' otherwise a space is sent.
            If usersecBNRQST.Substring(2, 1) = "1" Then
                strEBYR = "Y"
            End If
            strDtHFr = FormatDate(qtxtHistoryFrom.Text)
            strDtHTo = FormatDate(qtxtHistoryTo.Text)

            With EntryPoint._TaskInformation
                .Task_App = "HRE"
                .Task_Module = "HRXSUB"
                .Task_Task = "GENERAL"
            End With

            ' The proxy's TaskInfo is set here and then passed back into the ServerCommandInfo
            ' below.
            EntryPoint._HRSocketProxy.TaskInfo = EntryPoint._TaskInformation
            '****************************************************************
            ' Example using NO_CACHING
            '
            ' Use ResetRecords to clear any Server Messages from previous
            ' ServerCommands and to reset the record position.
            '
            EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
            EntryPoint._HRSCB.ResetRecords()
            _IsSearching = True
            'Add callback delegate to handle any Server Messages
            AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
            AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            ' The payload is the mnemonic uppercased and padded to 2, the from and to dates padded
            ' to 8, the interpret key and the Y-or-space flag. PadRight never truncates, so a
            ' 3-character mnemonic shifts the later fields; a 6-character date gains 2 trailing
            ' spaces.
            EntryPoint._HRSocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._HRSocketProxy.TaskInfo, "12", "8", "00", "Y", _
                    qtxtFileMnemonic.Text.ToUpper.PadRight(2, " "c) & strDtHFr.PadRight(8, " "c) & strDtHTo.PadRight(8, " "c) & _
                    qcmbInterpretDate.SelectedValue.ToString & strEBYR))
            ' The loop spins on Application.DoEvents so the socket callbacks can run. It ends only
            ' when ProcessFiles sees status 03 or 04, or when HandleTimeout fires.
            While _IsSearching
                Application.DoEvents()
            End While
            While _IsProcessing
                Application.DoEvents()
            End While
            ' The flag is reset at status 01, so it reflects only this listing.
            If _booFilesFound112 Then
                MsgBox("More than 112 History Files were found for the entered range.")
            End If
            Me.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Callback for each server message of the file listing, chosen by status: 01 resets the
    ''' counters, 02 carries a batch of names, 03 ends normally and 04 ends with an error text that
    ''' is shown. Both ending statuses unhook the handlers and clear the wait flags so
    ''' qbttnListFiles_Click can return.
    ''' </summary>
    Protected Friend Sub ProcessFiles(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, _
                                      ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        Select Case MH.strStatus
            Case "01"
                ' A new listing starts at the first cell with no cap flag.
                _intFilesFound = 0
                _intRowCount = 0
                _intColCount = 0
                _booFilesFound112 = False
            Case "02"
                Dim countRow As Integer
                Dim intCalcDataPtr As Integer = 1
                Dim intAccountLength As Integer
                If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                    intAccountLength = 10
                Else
                    intAccountLength = 8
                End If
                ' The batch size comes from the message header; names are fixed width and packed
                ' back to back in strInfo.
                Dim max As Integer = CInt(MH.strNum_Recs)
                ' With 100 names already placed and a batch of 20, the flag is set and only 12 are
                ' written, reaching 112. Any later batch gets max 0 and writes nothing.
                If _intFilesFound + max > 112 Then
                    _booFilesFound112 = True
                    max = 112 - _intFilesFound
                End If
                _intFilesFound += max
                For countRow = 1 To max
                    ' Mid is 1-based, which is why the pointer starts at 1 and then advances by
                    ' the account length of 10 or 8.
                    Me.qgrdFiles.SetCellValue(_intColCount, _intRowCount, Mid(strInfo, intCalcDataPtr, intAccountLength))
                    intCalcDataPtr = intCalcDataPtr + intAccountLength
                    _intColCount += 1
                    ' After column 6 the cursor wraps to column 0 of the next row, matching
                    ' GetData's row-by-row read.
                    If _intColCount > 6 Then
                        _intRowCount += 1
                        _intColCount = 0
                    End If
                Next

            Case "03"
                RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                _IsProcessing = False
                _IsSearching = False
            Case "04"
                RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                ' Status 04 shows the server's text before the wait flags clear.
                MessageBox.Show(strInfo, "RalviDor")
                _IsProcessing = False
                _IsSearching = False
        End Select
    End Sub
    ''' <summary>
    ''' On timeout, both handlers are unhooked (ignoring any exception) and the wait flags are
    ''' cleared so the click handler's loops end; names already written stay in the grid.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        _IsSearching = False
        _IsProcessing = False
    End Sub
    Private Sub qtxtHistoryFrom_TextChanged(sender As System.Object, e As System.EventArgs)
        If qtxtHistoryFrom.Text.Trim <> "" And _
            qtxtHistoryTo.Text.Trim <> "" Then
            qbttnListFiles.Enabled = True
        Else
            qbttnListFiles.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts a typed mask letter in either case; when the uppercased text matches no item, the
    ''' first item is selected.
    ''' </summary>
    Private Sub qcmbBxSsnMask_LostFocus(sender As System.Object, e As System.EventArgs) Handles qcmbBxSsnMask.LostFocus
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedItem Is Nothing Then
            qcmbBxSsnMask.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Normalizes a date string for the request. Outside QDBI, or when interpret is not Y, the text
    ''' comes back unchanged. Otherwise it is tried as CCYYMMDD (returned as is), then through
    ''' StringToDate, then as MMDDCCYY, the last two converted to CCYYMMDD; each stage moves on
    ''' after an exception or a zero date.
    ''' </summary>
    Private Function FormatDate(id As String) As String
        Dim stringDate As String = ""
        If EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Or _
            qcmbInterpretDate.SelectedValue.ToString <> "Y" Then
            Return id
        Else
            Try
                If modGlobal.isZeroDate(modGlobal.getDateFromCCYYMMDDString(id)) = False Then
                    Return id
                End If
            Catch
            End Try
            Try
                If modGlobal.isZeroDate(modGlobal.StringToDate(id)) = False Then
                    stringDate = modGlobal.getCCYYMMDDStringFromDate(modGlobal.StringToDate(id))
                    Return stringDate
                End If
            Catch
            End Try
            Try
                If modGlobal.isZeroDate(modGlobal.getDateFromMMDDCCYYString(id)) = False Then
                    stringDate = modGlobal.getCCYYMMDDStringFromDate(modGlobal.getDateFromMMDDCCYYString(id))
                    Return stringDate
                End If
            Catch
            End Try
            ' When no stage succeeds the result is an empty string, which GetData fits to the date
            ' width and the click handler pads to 8 spaces.
            Return stringDate
        End If
    End Function

End Class
