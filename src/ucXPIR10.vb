' Builds a report request screen where the user picks a pay date range, loads matching header
' records from a REST service into a checkbox grid, and sets report options. Picking or changing
' either pay date marks the range dirty, and leaving a date control with both dates valid then
' refetches the grid. Send assembles the outgoing message: a fixed header followed by GetData's
' fixed-width layout of up to 40 selected rows plus every option. Load must run first, because it
' builds the tables that the combos and the grid are bound to.
Imports System.Text
Imports TELTANORNetRestClients.DTO.HRSPay.Talrabex.ReturnXPIRHdrRecsDTO
Imports System.ComponentModel
Imports TELTANORNetRestClients
Imports TELTANORNetRestClients.DTO.HRSPay.Talrabex
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucXPIR10
    Dim _dtReportType As New DataTable("_dtReportType")
    Dim _dtSort As New DataTable("_dtSort")
    Dim _dtHeaders As New DataTable("_dtHeaders")
    ''' <summary>
    ''' Holds the last service result. It is set to Nothing before each call, and DisplayData reads
    ''' it only after a call that returned no error.
    ''' </summary>
    Dim _SearchRecords As List(Of ReturnXPIRHdrRecsDTO)

    ''' <summary>
    ''' Set by any ValueChanged on either date picker and cleared when a fetch starts, so leaving a
    ''' date control without editing it does not refetch.
    ''' </summary>
    Dim _booDateChnaged As Boolean = False

    Private Sub ucXPIR10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        qdtpPayDateFrom.ClearDate()
        qdtpPayDateTo.ClearDate()
    End Sub

    ''' <summary>
    ''' Always returns an empty string. The defaults chosen here ("C" and "1") are the same ones
    ''' ClearField restores, so change both places together.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        'Report Type
        With _dtReportType
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim rowNew As DataRow = .NewRow()
            rowNew("Value") = "S"
            rowNew("Description") = "STRS Only"
            .Rows.Add(rowNew)

            rowNew = .NewRow()
            rowNew("Value") = "P"
            rowNew("Description") = "PERS Only"
            .Rows.Add(rowNew)

            rowNew = .NewRow()
            rowNew("Value") = "C"
            rowNew("Description") = "Combined"
            .Rows.Add(rowNew)
        End With
        qcmbReportType.DataSource = _dtReportType
        qcmbReportType.DisplayMember = "Description"
        qcmbReportType.ValueMember = "Value"
        qcmbReportType.SelectedValue = "C"

        'Sort Parameter
        With _dtSort
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim rowNew As DataRow = .NewRow()
            rowNew("Value") = "1"
            rowNew("Description") = "1 - Name"
            .Rows.Add(rowNew)

            rowNew = .NewRow()
            rowNew("Value") = "2"
            rowNew("Description") = "2 - Date Paid/Name"
            .Rows.Add(rowNew)

            rowNew = .NewRow()
            rowNew("Value") = "3"
            rowNew("Description") = "3 - Warrant No"
            .Rows.Add(rowNew)
        End With
        qcmbSort.DataSource = _dtSort
        qcmbSort.DisplayMember = "Description"
        qcmbSort.ValueMember = "Value"
        qcmbSort.SelectedValue = "1"

        'Headers
        With _dtHeaders
            ' Only the boolean and date columns are typed. The rest default to string, so
            ' district, year and id are kept as text for GetData to pad.
            .Columns.Add("colSelected", Type.GetType("System.Boolean"))
            .Columns.Add("colDatePaid", Type.GetType("System.DateTime"))
            .Columns.Add("colPayName")
            .Columns.Add("colProcessed", Type.GetType("System.DateTime"))
            .Columns.Add("colId")
            .Columns.Add("colDistrict")
            .Columns.Add("colYear")
        End With
        ' Without this the grid would add its own columns for the table; instead each designer
        ' column is mapped by DataPropertyName onto the table column of the same name.
        grdResults.AutoGenerateColumns = False
        grdResults.Columns("colSelected").DataPropertyName = "colSelected"
        grdResults.Columns("colDatePaid").DataPropertyName = "colDatePaid"
        grdResults.Columns("colPayName").DataPropertyName = "colPayName"
        grdResults.Columns("colProcessed").DataPropertyName = "colProcessed"
        grdResults.Columns("colId").DataPropertyName = "colId"
        grdResults.Columns("colDistrict").DataPropertyName = "colDistrict"
        grdResults.Columns("colYear").DataPropertyName = "colYear"
        grdResults.DataSource = _dtHeaders
        Return ""
    End Function

    Private Function GetData() As String
        Dim sbData As New StringBuilder(4000)
        With frmReport.XPIR10
            Dim iNum As Integer
            Dim iCnt As Integer = 0
            ' Rows are scanned in grid order, so any grid sort changes the order of the slots.
            For iNum = 0 To .grdResults.RowCount - 1 'Begin Loop
                If CBool(.grdResults("colSelected", iNum).Value.ToString()) Then
                    iCnt = iCnt + 1
                    ' Each selected row fills an 8-character slot: district at width 2 with '0'
                    ' fill, year at width 2 with '0' fill, and id at width 4 with space fill.
                    sbData.Append(GetFixedLengthString(.grdResults("colDistrict", iNum).Value.ToString(), 2, "0"c, False))
                    sbData.Append(GetFixedLengthString(.grdResults("colYear", iNum).Value.ToString(), 2, "0"c, False))
                    sbData.Append(GetFixedLengthString(.grdResults("colId", iNum).Value.ToString(), 4, " "c, True))
                End If
                ' At most 40 rows are sent, and any rows selected after the 40th are silently
                ' dropped.
                If iCnt = 40 Then Exit For
            Next
            ' Pads the unused slots with 8 blanks each so the block is always 320 characters. For
            ' example, 3 selected rows leave slots 4 to 40, which is 37 blanks; with none
            ' selected, all 40 slots are blank.
            For iNum = iCnt + 1 To 40
                sbData.Append(Space(8))
            Next

            ' After the slot block come the file name (width 17), then the create-file and
            ' create-report flags as 1/0, the title (width 30), payroll Y/N, the sort code and the
            ' mask item text.
            sbData.Append(GetFixedLengthString(.qtxtFileName.Text, 17, " "c, True))
            If .qchkCreateFile.Checked Then
                sbData.Append("1")
            Else
                sbData.Append("0")
            End If
            If .qchkCreateReport.Checked Then
                sbData.Append("1")
            Else
                sbData.Append("0")
            End If
            sbData.Append(GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))
            If .qchkIncludePayroll.Checked Then
                sbData.Append("Y")
            Else
                sbData.Append("N")
            End If
            sbData.Append(.qcmbSort.SelectedValue.ToString())
            sbData.Append(.qcmbBxSsnMask.SelectedItem.ToString())
            ' Each date takes 10 characters as MM/dd/yyyy. The slashes are quoted so they stay
            ' literal under any culture.
            sbData.Append(.qdtpPayDateFrom.DateOnScreen.ToString("MM'/'dd'/'yyyy"))
            sbData.Append(.qdtpPayDateTo.DateOnScreen.ToString("MM'/'dd'/'yyyy"))
            sbData.Append(.UcMFSSN1.GetValuesAsString(True))
            ' The report type code goes last, as one of S, P or C.
            sbData.Append(.qcmbReportType.SelectedValue.ToString())
        End With
        Return sbData.ToString()
    End Function

    'Send string back to Server
    Public Shared Sub Send(ByRef msgSend As String)
        Dim rtc As String
        Dim DiNo As String
        Dim YrNo As String
        Dim Site As String
        Dim PgmName As String
        Dim data As String


        rtc = "00"
        DiNo = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        YrNo = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Site = TELTANORClass.UserSite.PadLeft(4, "0"c)
        PgmName = "xpir10st.!pjsch.!pact         "
        data = frmReport.XPIR10.GetData()

        msgSend = rtc & DiNo & YrNo & Site & Space(37) & PgmName & data
    End Sub

    Public Sub ClearField()
        Try
            ' Any exception from clearing the rows is swallowed so that the remaining controls are
            ' still reset.
            _dtHeaders.Rows.Clear()
        Catch ex As Exception

        End Try


        qtxtFileName.Text = ""
        qchkCreateFile.Checked = False
        qchkCreateReport.Checked = False
        qtxtBxRepTitle.Text = ""
        qchkIncludePayroll.Checked = False
        qcmbSort.SelectedValue = "1"
        qcmbBxSsnMask.SelectedIndex = 0
        qdtpPayDateFrom.ClearDate()
        qdtpPayDateTo.ClearDate()
        UcMFSSN1.ClearField()
        qcmbReportType.SelectedValue = "C"
        qchkIncludeProcessed.Checked = False
    End Sub

    Private Sub qdtpPayDateFrom_Validated(sender As Object, e As EventArgs) Handles qdtpPayDateFrom.Validated, qdtpPayDateTo.Validated
        ' Handles Validated for both pickers. It fetches only when both dates are set, the range
        ' check passes and a date changed since the last fetch.
        If Not isZeroDate(qdtpPayDateFrom.DateOnScreen) AndAlso _
            Not isZeroDate(qdtpPayDateTo.DateOnScreen) AndAlso _
            frmReport.CheckGenericRange(qdtpPayDateFrom, qdtpPayDateTo, False) AndAlso _
            _booDateChnaged Then

            GetXPIHdrRecs()
        End If
    End Sub

    Private Function GetXPIHdrRecs() As String

        ' Clearing the flag first means a failed call does not retry on the next Validated until a
        ' date changes again.
        _booDateChnaged = False

        ' Rows are cleared before the call, so after an error the grid stays empty rather than
        ' showing the old results.
        _dtHeaders.Rows.Clear()

        'Create DTO
        Dim aDto As New GetXPIRHDRRecsDTO()

        'Populate DTO
        aDto.DiNo = CInt(TELTANORClass.UserDiNo)
        ' With no From date, the query uses the user's year for both bounds; the Validated path
        ' never reaches this case, because it requires both dates.
        If isZeroDate(qdtpPayDateFrom.DateOnScreen) Then
            aDto.YrNoFrom = CInt(TELTANORClass.UserYear)
            aDto.YrNoTo = CInt(TELTANORClass.UserYear)
        Else
            aDto.DatePaidFrom = qdtpPayDateFrom.DateOnScreen
            ' A missing To date collapses the range to the single From date.
            If isZeroDate(qdtpPayDateTo.DateOnScreen) Then
                aDto.DatePaidTo = qdtpPayDateFrom.DateOnScreen
            Else
                aDto.DatePaidTo = qdtpPayDateTo.DateOnScreen
            End If
        End If
        aDto.IncludeProcessed = qchkIncludeProcessed.Checked

        Dim strErrMsg As String = ""
        Dim wsCall As New WebApiSyncCalls(Of ReturnXPIRHdrRecsDTO)

        ' Reset so the reference is not left pointing at the previous result before the call.
        _SearchRecords = Nothing

        'Make Rest service call
        wsCall.GetListFromQuery(Of GetXPIRHDRRecsDTO)("/XPIR/GetXPIRHdrRecs/", _SearchRecords, strErrMsg, aDto)

        'Request succeeded, now process response content
        If strErrMsg <> "" Then
            frmReport.DisplayMsg("Error getting XPIR Header records.")
            Return ""
        Else
            DisplayData()
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Appends one unselected row per returned record onto the rows already in _dtHeaders. It
    ''' relies on GetXPIHdrRecs having cleared them.
    ''' </summary>
    Private Function DisplayData() As String
        For Each aEntity As ReturnXPIRHdrRecsDTO In _SearchRecords

            With _dtHeaders
                Dim rowNew As DataRow = _dtHeaders.NewRow()
                rowNew("colSelected") = False
                rowNew("colDatePaid") = aEntity.DatePaid
                rowNew("colPayName") = aEntity.PayName
                ' A record with no processed date leaves the cell null, so it shows blank.
                If aEntity.ProcessedDate.HasValue Then
                    rowNew("colProcessed") = aEntity.ProcessedDate
                End If
                rowNew("colId") = aEntity.Id
                rowNew("colDistrict") = aEntity.DiNo
                ' Keeps the third and fourth characters of the year, so a four-digit year like
                ' "1234" becomes "34", which matches the 2-wide year in GetData.
                rowNew("colYear") = Mid(aEntity.YrNo.ToString(), 3, 2)
                _dtHeaders.Rows.Add(rowNew)
            End With

        Next

        Return ""
    End Function

    Private Sub qdtpPayDateTo_ValueChanged(sender As Object, e As EventArgs) Handles qdtpPayDateFrom.ValueChanged, qdtpPayDateTo.ValueChanged
        _booDateChnaged = True
    End Sub
End Class
