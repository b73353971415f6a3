' Collects report options and turns them into one fixed-width request: title, format, sort order,
' inactive flag, year and date ranges, up to ten SSNs, and ten slots from each multiple-selection
' control. The shared Send method builds a header from the user's division, district, year and
' site plus a transaction action, then appends the body that GetData builds from the
' frmReport.JH0100 instance. Choosing a format starts a blocking server lookup in GetFormat. Its
' callback, ProcessDatabaseReturn, fills _readFormat, which both labels the report type and
' supplies the report-type field of the request. The shared _IsProcessing flag joins GetFormat's
' wait loop to the callbacks, and the event handlers are attached for each query and removed when
' it ends.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Utilities
Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases.PERPAY
Public Class ucJH0100
    Inherits System.Windows.Forms.UserControl
    Friend retrieve As String = ""
    Private holdLDistrictName As String
    Private holdDistIndex As Integer
    ''' <summary>
    ''' Shared across all instances; GetFormat stores the caller's socket here before it sends a
    ''' command.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSocketProxy
    ''' <summary>
    ''' Shared wait flag: GetFormat sets it True and spins until ProcessDatabaseReturn (status 3 or
    ''' 4) or HandleTimeout sets it False.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' Holds the JH0100ST security setting; Load hides the inactive-format controls unless its
    ''' first character is Y.
    ''' </summary>
    Private usersecJH As String

#Region "Data Retrieval"

#Region "Drop Down Lists Data"

    ''' <summary>
    ''' Holds the hard-coded lookup tables behind the combo boxes; LoadHardCodedDropDowns adds their
    ''' columns and rows.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtInactive As DataTable = _dsDropDownLists.Tables.Add("Inactive")
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private _dtReport As DataTable = _dsDropDownLists.Tables.Add("Report")

#End Region

    ''' <summary>
    ''' Last format record the server returned for the selected format; GetData writes its
    ''' ReportType into the request, so a format lookup must have finished before sending.
    ''' </summary>
    Public _readFormat As PHST_M_DI_FORMAT

#End Region


    Private Sub ucABT990_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qbttnFormat.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qlblReportType.Text = ""

        usersecJH = EntryPoint._SecuritySettings("JH0100ST").ToString
        ' An empty setting string would make Substring throw here, because at least one character
        ' is required.
        If usersecJH.Substring(0, 1) <> "Y" Then
            qcmbInactive.Visible = False
            qlblActivate.Visible = False
        End If

        LoadHardCodedDropDowns()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        frmReport.DisplayMsg("")
    End Sub
    Private Sub LoadHardCodedDropDowns()
        'LoadInactive
        With _dtInactive
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim newRow As DataRow

            newRow = .NewRow
            newRow("Key") = "YES"
            newRow("Description") = "Yes"
            .Rows.Add(newRow)
            newRow = .NewRow
            newRow("Key") = "NO"
            newRow("Description") = "No"
            .Rows.Add(newRow)

            With Me.qcmbInactive
                .Clear()
                .DataSource = _dtInactive
                .ValueMember = "Key"
                .DisplayMember = "Description"
                ' Index 1 is the No row, so the inactive option defaults to No; the Try swallows
                ' any error raised while the binding settles.
                Try : .SelectedIndex = 1 : Catch ex As Exception : End Try
            End With
        End With
        'LoadSort
        With _dtSort
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim newRow As DataRow

            newRow = .NewRow
            ' The blank row lets the sort order stay unspecified; it is the default at index 0 and
            ' is sent as a single space.
            newRow("Key") = " "
            newRow("Description") = " "
            .Rows.Add(newRow)
            newRow = .NewRow
            newRow("Key") = "A"
            newRow("Description") = "Ascending"
            .Rows.Add(newRow)
            newRow = .NewRow
            newRow("Key") = "D"
            newRow("Description") = "Descending"
            .Rows.Add(newRow)

            With Me.qcmbSortOrder
                .Clear()
                .DataSource = _dtSort
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try : .SelectedIndex = 0 : Catch ex As Exception : End Try
            End With
        End With
        'LoadFormat

        Dim ViewTemp As New DataView(EntryPoint._FormatDataTable)
        ' Sorts the shared format table by Value and replaces EntryPoint._FormatDataTable with the
        ' sorted copy, so everything else reading that table also sees it sorted.
        ViewTemp.Sort = "Value"
        EntryPoint._FormatDataTable = ViewTemp.ToTable

        With Me.qcmbFormat
            .Clear()
            .DataSource = EntryPoint._FormatDataTable
            .ValueMember = "Value"
            .DisplayMember = "Description"
            ' Six blanks match the width of a format ID and stand for no format;
            ' SelectedValueChanged clears the report type label for this value.
            Try : .SelectedValue = "      " : Catch ex As Exception : End Try
        End With
    End Sub

#Region "Button Click Events"
    Private Sub qbttnFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnFormat.Click
        ' Passes the first six characters of the report tree selection and the district
        ' left-padded with zeros, e.g. 7 becomes 007.
        Dim frmTemp As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "format", TELTANORClass.UserDiNo.PadLeft(3, "0"c))
        frmTemp._frmReport = frmReport
        frmTemp.Show()
    End Sub
#End Region

#Region "Send and Gather Data"
    ''' <summary>
    ''' Header layout is a 2-character division, then district, year and site zero-padded to 3, 4
    ''' and 4, then 37 blanks, so the action starts at position 51. PadLeft never shortens, so a
    ''' longer value shifts every later field. msgSend is ByRef and receives the whole message.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Integer
        Dim UserDivision As String = "00"
        Dim UserDistrict As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim UserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim UserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim TranAction As String = "jh0100st.!pjsch.!pact         "

        Dim msgspace As String = ""
        For i = 1 To 37
            msgspace = msgspace + " "
        Next
        Dim msgdata As String
        ' The method is Shared, so the body must come from the instance hosted on frmReport rather
        ' than from Me.
        msgdata = frmReport.JH0100.GetData

        msgSend = UserDivision + UserDistrict + UserYear + UserSite + msgspace + TranAction + msgdata

    End Sub
    ''' <summary>
    ''' Appends the fields in a fixed order with blank filler between them. The requested widths add
    ''' up to 488 characters: 128 for the option fields, 90 for ten SSNs and 270 for the seven
    ''' multiple-selection groups. Changing any width or the order moves every field after it.
    ''' </summary>
    Private Function GetData() As String

        Dim dataBody As New StringBuilder(4000)
        With frmReport.JH0100

            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text.ToString, 30, " "c, True)) 'Report Title
            dataBody.Append(Space(8)) 'Filler
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qcmbFormat.SelectedValue.ToString, 6, " "c, True)) 'Format ID
            dataBody.Append(Space(38)) 'Filler
            dataBody.Append(CoreRoutines.GetFixedLengthString(._readFormat.ReportType, 1, " "c, True)) 'Report Between
            dataBody.Append(Space(8)) 'Filler
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qcmbSortOrder.SelectedValue.ToString, 1, " "c, True)) 'Sort Order
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qcmbInactive.SelectedValue.ToString, 3, " "c, True)) 'Report Inactive Formats

            dataBody.Append(Space(8)) 'Filler
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtFromYear.Text.ToString, 2, " "c, True)) 'From Year
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtToYear.Text.ToString, 2, " "c, True)) 'To Year
            ' A DateOnScreen of 12/31/1899 is treated as no date and sent as ten blanks instead of
            ' an MMDDCCYY string.
            If .qdateDateFrom.DateOnScreen <> #12/31/1899# Then
                dataBody.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateFrom.DateOnScreen), 10, " "c, True)) 'Date From
            Else
                dataBody.Append(Space(10))
            End If
            If .qdateDateTo.DateOnScreen <> #12/31/1899# Then
                dataBody.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateTo.DateOnScreen), 10, " "c, True)) 'Date To
            Else
                dataBody.Append(Space(10))
            End If
            ' Sent as a one-character Y or N flag.
            dataBody.Append(CoreRoutines.GetFixedLengthString(CStr(IIf(.qchkInclTerm.Checked, "Y", "N")), 1, " "c, True)) 'Include Terminated Employees
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN1.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN2.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN3.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN4.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN5.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN6.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN7.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN8.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN9.Text, 9, " "c, True)) 'SSN
            dataBody.Append(CoreRoutines.GetFixedLengthString(.qtxtSSN10.Text, 9, " "c, True)) 'SSN


            'Grab the data from Multiple Selection Criteria controls as well
            Dim arrTemps(10) As String

            ' GetValues must return at least ten entries, because indices 0 to 9 are read; each
            ' group always sends ten slots, e.g. positions take 10 × 6 = 60 characters.
            arrTemps = .UcMFPositions1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 6, " "c, True))
            Next i

            arrTemps = .UcMFBargainingUnit1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 2, " "c, True))
            Next i

            arrTemps = .UcMFJobCategory1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 4, " "c, True))
            Next i

            arrTemps = .UcMFJobCode1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 6, " "c, True))
            Next i

            arrTemps = .UcMFWorkLocation1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 4, " "c, True))
            Next i

            arrTemps = .UcMFPayGroup1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 1, " "c, True))
            Next i

            arrTemps = .UcMFControlGroup1.GetValues(True)
            For i As Integer = 0 To 9
                dataBody.Append(CoreRoutines.GetFixedLengthString(arrTemps(i).ToString, 4, " "c, True))
            Next i

        End With

        Return dataBody.ToString
    End Function
#End Region

#Region "Clear Control"

    ''' <summary>
    ''' Restores the defaults Load sets: blank format and sort, inactive No, terminated employees
    ''' unchecked, and empty text, selections and dates.
    ''' </summary>
    Public Sub ClearField()
        qcmbFormat.SelectedValue = "      "
        qcmbInactive.SelectedIndex = 1
        qcmbSortOrder.SelectedIndex = 0
        qchkInclTerm.Checked = False
        qtxtBxRpTitle.Clear()
        qtxtFromYear.Clear()
        qtxtToYear.Clear()
        qtxtSSN1.Clear()
        qtxtSSN2.Clear()
        qtxtSSN3.Clear()
        qtxtSSN4.Clear()
        qtxtSSN5.Clear()
        qtxtSSN6.Clear()
        qtxtSSN7.Clear()
        qtxtSSN8.Clear()
        qtxtSSN9.Clear()
        qtxtSSN10.Clear()
        qlblReportType.Text = ""

        UcMFBargainingUnit1.ClearField()
        UcMFControlGroup1.ClearField()
        UcMFJobCategory1.ClearField()
        UcMFJobCode1.ClearField()
        UcMFPayGroup1.ClearField()
        UcMFPositions1.ClearField()
        UcMFWorkLocation1.ClearField()

        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
    End Sub


#End Region

#Region "LostFocus"

    Private Sub qcmbFormat_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbFormat.LostFocus
        Dim cmb As TELTANORComboBox = DirectCast(sender, TELTANORComboBox)

        ' Maps typed text to a format ID by padding it to six, uppercasing it and keeping six
        ' characters, e.g. "ab" becomes "AB    "; an unmatched value falls back to the blank
        ' format.
        cmb.SelectedValue = Mid(cmb.Text.PadRight(6, " "c).ToUpper, 1, 6)

        If cmb.SelectedItem Is Nothing Then
            cmb.SelectedValue = "      "
        End If
    End Sub
    Private Sub qcmbInactive_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbInactive.LostFocus
        Dim cmb As TELTANORComboBox = DirectCast(sender, TELTANORComboBox)

        ' Typed "no" becomes "NO " and then "NO", matching the NO key, and displayed "Yes" becomes
        ' "YES". Unmatched text selects index 0, which is Yes, unlike the Load default of No.
        cmb.SelectedValue = Mid(cmb.Text.PadRight(3, " "c).ToUpper, 1, 3).Trim

        If cmb.SelectedItem Is Nothing Then
            cmb.SelectedIndex = 0
        End If
    End Sub
    Private Sub qcmbSortOrder_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbSortOrder.LostFocus
        Dim cmb As TELTANORComboBox = DirectCast(sender, TELTANORComboBox)

        ' Only the first character counts: "Descending" or "d" both select D, and blank text
        ' selects the blank key; anything else falls back to index 0, the blank entry.
        cmb.SelectedValue = Mid(cmb.Text.PadRight(1, " "c).ToUpper, 1, 1)

        If cmb.SelectedItem Is Nothing Then
            cmb.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Looks up the chosen format on the server and shows its report type. Null or blank
    ''' selections, and any exception while reading the value during binding, only clear the label.
    ''' </summary>
    Private Sub qcmbFormat_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbFormat.SelectedValueChanged
        Try
            If qcmbFormat.SelectedValue Is Nothing Then
                qlblReportType.Text = ""
                Exit Sub
            ElseIf CStr(qcmbFormat.SelectedValue.ToString.Trim) = "" Then
                qlblReportType.Text = ""
                Exit Sub
            End If
        Catch ex As Exception
            qlblReportType.Text = ""
            Exit Sub
        End Try

        If CStr(qcmbFormat.SelectedValue.ToString.Trim) = "" Then
            qlblReportType.Text = ""
            Exit Sub
        End If


        ' The key is the district fixed to three characters with zero fill, followed by the
        ' six-character format ID; this call blocks until the server's reply ends.
        GetFormat(EntryPoint._MySocketProxy, GetFixedLengthString(TELTANORClass.UserDiNo.ToString.Trim, 3, "0"c, False) & qcmbFormat.SelectedValue.ToString)

        ' Only E and P are labelled; any other report type leaves the label's previous text in
        ' place.
        Select Case _readFormat.ReportType
            Case "E"
                qlblReportType.Text = "Employee"
            Case "P"
                qlblReportType.Text = "Position"
        End Select


    End Sub


#End Region

#Region "Get Data from Server"

    ''' <summary>
    ''' Sends a command 11, option 04 read for the key and pumps messages with Application.DoEvents
    ''' until a callback clears _IsProcessing; the record arrives in _readFormat. Other UI events
    ''' can run during the wait.
    ''' </summary>
    Protected Friend Function GetFormat(ByRef SearchSocket As TELTANORSocketProxy, ByVal key As String) As String

        Dim returndate As String = Nothing

        ' Caching is switched off and earlier records are reset before each query.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._HRSCB.ResetRecords()
        frmReport.DisplayMsg("Registering Callback Delegate..")

        'Send events to the EventHandler Subrutine
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        ' Handlers are attached for each query and detached by remDatabaseEventHandles or
        ' HandleTimeout when it ends; left attached, they would fire again on later replies.
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout


        frmReport.DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket

        ' Sends fields 11, 04, 00 and N plus the key; ProcessDatabaseReturn accepts only replies
        ' whose command is 11 and option is 4.
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        Dim InfoToSend As ServerCommandInfo
        InfoToSend = New ServerCommandInfo(_SearchSocket.TaskInfo, "11", "04", "00", "N", key)

        ' Set before SendCommand so that a fast termination reply, which clears the flag, is not
        ' undone afterwards.
        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = InfoToSend
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        frmReport.DisplayMsg("Query sent waiting for server..")

        While _IsProcessing
            Application.DoEvents()
        End While

        Return returndate

    End Function


    ''' <summary>
    ''' Handles each reply: status 1 clears _readFormat, status 2 parses a row when the header
    ''' reports records (with several rows, the last one wins), and status 3 or 4 detaches the
    ''' handlers and ends GetFormat's wait. Other status codes are ignored and the wait continues.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        Dim buffersize As Integer = CInt(MH.strRec_Size)
        Dim numrecs As Integer = CInt(MH.strNum_Recs)
        Dim cmd As Int64 = MH.strCmd

        ' The callback is shared, so replies for other commands or options are ignored.
        If cmd <> 11 Then Exit Sub
        Dim option1 As Integer = CInt(MH.strOption)
        If option1 <> 4 Then Exit Sub

        Select Case CInt(MH.strStatus) 'Database Status
            Case 1 'Starting Record
                _IsProcessing = True
                _readFormat = Nothing

            Case 2 'Rows of Records
                _IsProcessing = True
                Dim objTemp As New PHST_M_DI_FORMAT
                If numrecs > 0 Then

                    objTemp = objTemp.FromString(strInfo, EntryPoint._MySocketProxy.ServerDataType)
                    _readFormat = objTemp

                End If
            Case 3 'Termination
                remDatabaseEventHandles()
                _IsProcessing = False
                ' The message is cleared only on normal termination; after a fatal error, "Query
                ' sent waiting for server.." stays on screen.
                frmReport.DisplayMsg(Nothing)


            Case 4 'Fatal Error Encountered
                remDatabaseEventHandles()
                _IsProcessing = False
        End Select

    End Sub

    ''' <summary>
    ''' Runs on a server timeout: detaches each handler inside its own Try so that one failure
    ''' cannot skip the other, then ends the wait and reports the timeout.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)

        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout
        Catch ex As Exception
        End Try
        _IsProcessing = False
        frmReport.DisplayMsg("Server timed out")
    End Sub

    ''' <summary>
    ''' Both removals share one Try, so an exception on the first one skips the second.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout
        Catch ex As Exception
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Blocks any character outside 0 to 9 (codes 48 to 57), then allows backspace (code 8) again
    ''' so digits can be deleted.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFromYear.KeyPress, qtxtToYear.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' A single digit gets a leading zero, e.g. 5 becomes 05, to fill the two-character year field;
    ''' blank input stays blank.
    ''' </summary>
    Private Sub qtxtFromYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtFromYear.LostFocus
        If qtxtFromYear.Text.Trim <> "" Then
            qtxtFromYear.Text = qtxtFromYear.Text.PadLeft(2, "0"c)
        End If
    End Sub
    Private Sub qtxtToYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtToYear.LostFocus
        If qtxtToYear.Text.Trim <> "" Then
            qtxtToYear.Text = qtxtToYear.Text.PadLeft(2, "0"c)
        End If
    End Sub
End Class
