' Drives a report-reprint screen that asks a socket server for report lists and report labels, and
' fills a grid, a district combo box and per-report group boxes from the answers. GetServerData
' builds a fixed-width request chosen by fromPage (1, 2 or 3), subscribes the matching
' ProcessPageNRetrieval handler to _HRSCB, sends the command, then pumps UI messages until the
' handler or HandleTimeout clears _IsSearching and _IsProcessing. The page 1 and page 2 handlers
' slice the server's fixed-length records into the shared rpt* and pay320/pay322 arrays and then
' call FillPage1 or FillPage2. The second tab opens only after page 1 has loaded, and selecting
' PAY320 or PAY322 there triggers the page 2 request. GetUserSec and PopulateDis load per-user
' security strings and the district list.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.Databases.QSSCUSTM
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.UserSettings

Partial Public Class ucReprint
    Inherits UserControl

    ''' <summary>
    ''' Loads every user-security record for the current user and keeps the Parms of four program
    ''' keys: PYRREQ cut or padded to 34 characters, PAY320, PAY322 and BNRREQ to 70. Each match is
    ''' appended with +=, so any existing content of the target field stays in front of the new
    ''' text.
    ''' </summary>
    Private Sub GetUserSec()
        Dim booHasMultiple As Boolean = False
        Dim dicUsrSecMulti As New Dictionary(Of String, IMasterfileRetriever)
        dicUsrSecMulti = USERSECRequestAll(New USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, booHasMultiple)

        ' Reset here so the found flags reflect only the records returned by this call.
        booPYRREQUsersecFound = False
        booBNRREQUsersecFound = False
        ' Iterate through dictionary of user security
        For Each objUsrSec In dicUsrSecMulti

            ' Each key is brought to a fixed eight-character form and trimmed before the exact
            ' comparison, so keys that differ only in surrounding spaces still match.
            If GetFixedLengthString(Trim(objUsrSec.Key), 8, " "c, True).Trim = "PYRREQ" Then
                userSecDiSelect += GetFixedLengthString(CType(objUsrSec.Value, USERSEC256).Parms, 34, " "c, True)
                booPYRREQUsersecFound = True
            End If
            If GetFixedLengthString(Trim(objUsrSec.Key), 8, " "c, True).Trim = "PAY320" Then
                userSecPay320 += GetFixedLengthString(CType(objUsrSec.Value, USERSEC256).Parms, 70, " "c, True)
            End If
            If GetFixedLengthString(Trim(objUsrSec.Key), 8, " "c, True).Trim = "PAY322" Then
                userSecPay322 += GetFixedLengthString(CType(objUsrSec.Value, USERSEC256).Parms, 70, " "c, True)
            End If
            If GetFixedLengthString(Trim(objUsrSec.Key), 8, " "c, True).Trim = "BNRREQ" Then
                userSecBnrreq += GetFixedLengthString(CType(objUsrSec.Value, USERSEC256).Parms, 70, " "c, True)
                booBNRREQUsersecFound = True
            End If
        Next

        ' CHGDI setting is used by PopulateDis as a per-district mask where character N-1 is "Y"
        ' when district N may be chosen.
        userSec = _SecuritySettings("CHGDI").ToString
    End Sub

    ''' <summary>
    ''' Fills the district combo with "No - Name" entries. With a non-blank mask, every district
    ''' whose mask character is "Y" is listed. With a blank mask, only the user's own district is
    ''' listed. District numbers must be numeric, and the mask must be at least as long as the
    ''' largest district number, or CInt or Substring throws.
    ''' </summary>
    Private Sub PopulateDis()
        Dim intcount As Integer = 0
        Dim strDisD As String
        Dim strDisN As String

        For Each [dis] In _DistrictDictionary
            strDisD = CType([dis].Value, DISTRICT).No
            strDisN = CType([dis].Value, DISTRICT).Name
            If CInt(strDisD) > 0 Then
                If userSec.Trim <> "" Then
                    ' Example: district "2" reads mask character index 1, so a mask "NYN" lists
                    ' district 2 and skips 1 and 3.
                    If userSec.Substring(CInt(strDisD) - 1, 1) = "Y" Then
                        arrayDisName(intcount) = strDisD & " - " & strDisN
                        intcount = intcount + 1
                    End If
                Else
                    If strDisD = UserDiNo Then
                        arrayDisName(0) = strDisD & " - " & strDisN
                    End If
                End If
            End If
        Next

        ' Nothing matched, so the bare user district number is shown instead of an empty combo.
        If arrayDisName(0) Is Nothing Then
            arrayDisName(0) = UserDiNo
        End If

        ' Unused slots are Nothing and sort first. Entries compare as strings, so "10 - X" comes
        ' before "2 - Y".
        Array.Sort(arrayDisName)

        For intcount = 0 To arrayDisName.Length - 1
            If Not (arrayDisName(intcount) Is Nothing) Then
                CType(qcmbBxDis, ComboBox).Items.Add(arrayDisName(intcount))
            End If
        Next
    End Sub

#Region "Retrieval"

    ''' <summary>
    ''' Runs the page 1 retrieval and returns an empty string once both busy flags are clear. The
    ''' loops keep the caller waiting while Application.DoEvents lets the server reply be delivered.
    ''' </summary>
    Public Function GetServerDataPreset() As String

        fromPage = 1
        GetServerData()

        While _IsSearching
            Application.DoEvents()
        End While

        While _IsProcessing
            Application.DoEvents()
        End While
        Return ""

    End Function


    ''' <summary>
    ''' Builds and sends one request, chosen by fromPage, then blocks in DoEvents loops until the
    ''' registered handler or HandleTimeout clears the busy flags. Command "12" is used throughout,
    ''' with major "04" for the page 1 report list, "05" for page 2 labels and "11" for page 3
    ''' report IDs.
    ''' </summary>
    Friend Sub GetServerData()
        Dim strCommand As String = ""
        Dim strMajor As String = ""
        Dim strRetrieval As String = ""

        If fromPage = 1 Then
            strCommand = "12"
            strMajor = "04"
            Dim strId As String = CType(qtxtBxId, TextBox).Text.Replace(" ", "")
            strId = FormatID(strId)
            If frmReport.selTree = "pyrreq" Then
                ' Key is a type prefix, the ID padded to 8 and the district zero-padded to 3, all
                ' padded to 58. Example: ID "ABC", district "7" gives "PAABC     007" followed by
                ' 45 spaces. PadRight does not truncate, so an ID longer than 8 shifts the
                ' district field. If selTree is neither value, the request text stays empty.
                strRetrieval = ("PA" & strId.PadRight(8, " "c) & UserDiNo.PadLeft(3, "0"c)).PadRight(58, " "c)
            ElseIf frmReport.selTree = "bnrreq" Then
                strRetrieval = ("BA" & strId.PadRight(8, " "c) & UserDiNo.PadLeft(3, "0"c)).PadRight(58, " "c)
            End If
        ElseIf fromPage = 2 Then
            strCommand = "12"
            strMajor = "05"
            ' Two one-character flags, "Y" or space, for PAY320 then PAY322, padded to 52.
            If selectPay320 Then strRetrieval += "Y" Else strRetrieval += " "
            If selectPay322 Then strRetrieval += "Y" Else strRetrieval += " "
            strRetrieval = strRetrieval.PadRight(52, " "c)
        ElseIf fromPage = 3 Then
            strCommand = "12"
            strMajor = "11"
            Dim strId As String = CType(qtxtBxId, TextBox).Text.Replace(" ", "")
            strId = FormatID(strId)
            If frmReport.selTree = "pyrreq" Then
                strRetrieval = ("PA" & strId.PadRight(8, " "c) & UserDiNo.PadLeft(3, "0"c)).PadRight(58, " "c)
            ElseIf frmReport.selTree = "bnrreq" Then
                strRetrieval = ("BA" & strId.PadRight(8, " "c) & UserDiNo.PadLeft(3, "0"c)).PadRight(58, " "c)
            End If
        End If

        ' Replies are cached and cleared before sending, so the handler reads only this request's
        ' records from _HRSCB.Records.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS

        ' clear previous records
        _HRSCB.ResetRecords()

        ' Set before sending, so the wait loop below cannot end until a handler or the timeout
        ' clears it.
        _IsSearching = True
        If fromPage = 1 Then
            AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage1Retrieval
        ElseIf fromPage = 2 Then
            AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval
        ElseIf fromPage = 3 Then
            AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage3Retrieval
        End If
        ' The timeout handler is removed before it is added, so repeated calls leave it subscribed
        ' once.
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _HRSocketProxy.SendCommand(New ServerCommandInfo(_HRSocketProxy.TaskInfo, strCommand, strMajor, "00", "Y", strRetrieval))
        While _IsSearching
            Application.DoEvents()
        End While


        While _IsProcessing
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Parses the report-list reply into the parallel rpt* arrays, then fills the grid. Status "04"
    ''' means no matching file: both flags are cleared and nothing is parsed. Status "03"
    ''' unsubscribes and clears the message, then parsing continues. For other statuses the handler
    ''' stays subscribed and parsing goes ahead.
    ''' </summary>
    Public Sub ProcessPage1Retrieval(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        Select Case MH.strStatus
            Case "03"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage1Retrieval
                frmReport.DisplayMsg("")
            Case "04"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage1Retrieval
                _IsProcessing = False
                _IsSearching = False
                frmReport.DisplayMsg("Files with this file name (date/ID) do not exist")
                Exit Sub
        End Select

        _IsProcessing = True
        _IsSearching = False


        ' Process the server's response
        Dim recs() As String = _HRSCB.Records
        ' All records arrive concatenated in Records(0), 92 characters each.
        Dim recSize As Integer = recs(0).Length
        Dim size As Integer = 92
        Dim pos As Integer = 0

        If recs(0).Length > 0 Then
            frmMain.loadClick = True
            ' Marks that a list has loaded, which the tab-change handler requires before opening
            ' the second tab.
            page1Click = True
        End If

        ' The length should be a multiple of 92. Example: 276 characters gives 3 reports. An empty
        ' reply gives 0, skips the loop and leaves FillPage1 with an empty grid.
        rptsize = CInt(recSize / size)
        ' ReDim(n) makes n+1 elements, so each array's last slot stays unused.
        ReDim rpt(rptsize)
        ReDim rptIndex(rptsize)
        ReDim rptId(rptsize)
        ReDim rptDecp(rptsize)
        ReDim rptList(rptsize)
        ReDim rptDefaultDistFlag(rptsize)
        ReDim rptPyFlag(rptsize)
        ReDim rptBnFlag(rptsize)

        For count = 1 To rptsize
            rpt(count - 1) = recs(0).Substring(pos, size)
            ' Record layout: 0-1 index, 2-9 report ID, 10-59 description, 62 default-district
            ' flag, 63 payroll flag, 64 benefit flag. The remaining positions are not read.
            rptIndex(count - 1) = rpt(count - 1).Substring(0, 2)
            rptId(count - 1) = rpt(count - 1).Substring(2, 8)
            rptDecp(count - 1) = rpt(count - 1).Substring(10, 50)
            rptDefaultDistFlag(count - 1) = rpt(count - 1).Substring(62, 1)
            rptPyFlag(count - 1) = rpt(count - 1).Substring(63, 1)
            rptBnFlag(count - 1) = rpt(count - 1).Substring(64, 1)
            ' IDs containing "Save" are joined to the description without the " - " separator.
            If rptId(count - 1).Contains("Save") Then
                rptList(count - 1) = rptId(count - 1).Trim & rptDecp(count - 1)
            Else
                rptList(count - 1) = rptId(count - 1).Trim & " - " & rptDecp(count - 1)
            End If
            ' Remembers the two-character server index of each known report, so it can be found
            ' later by program name.
            If rptId(count - 1).Contains("PAY270") Then pay270Index = rptIndex(count - 1)
            If rptId(count - 1).Contains("PAY280") Then pay280Index = rptIndex(count - 1)
            If rptId(count - 1).Contains("PAY282") Then pay282Index = rptIndex(count - 1)
            If rptId(count - 1).Contains("PAY320") Then pay320Index = rptIndex(count - 1)
            If rptId(count - 1).Contains("PAY322") Then pay322Index = rptIndex(count - 1)
            If rptId(count - 1).Contains("PAY510") Then pay510Index = rptIndex(count - 1)
            pos += size
        Next

        _IsProcessing = False
        FillPage1()
    End Sub

    ''' <summary>
    ''' Splits the label reply into 24 eight-character labels for PAY320 and 24 for PAY322, then
    ''' shows them. It unsubscribes whatever the status, and the reply must hold at least 384
    ''' characters.
    ''' </summary>
    Public Sub ProcessPage2Retrieval(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval

        _IsProcessing = True
        _IsSearching = False


        ' Process the server's response
        Dim recs() As String = _HRSCB.Records
        Dim pay320txt As String = recs(0).Substring(0, 192)
        Dim pay322txt As String = recs(0).Substring(192, 192)
        Dim recSize As Integer = 8
        Dim pos As Integer = 0
        For count = 1 To 24
            ' Example: label 3 is taken from characters 16 to 23 of its 192-character block.
            pay320(count - 1) = pay320txt.Substring(pos, recSize)
            pos += recSize
        Next
        pos = 0
        For count = 1 To 24
            pay322(count - 1) = pay322txt.Substring(pos, recSize)
            pos += recSize
        Next

        _IsProcessing = False
        FillPage2()
    End Sub

    ''' <summary>
    ''' Same status handling and 92-character layout as page 1, but only the report IDs are kept in
    ''' rptIdServer and nothing is displayed. rptsize is shared with the page 1 arrays, so this
    ''' overwrites the count FillPage1 loops over.
    ''' </summary>
    Public Sub ProcessPage3Retrieval(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        Select Case MH.strStatus
            Case "03"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage3Retrieval
                frmReport.DisplayMsg("")
            Case "04"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage3Retrieval
                _IsProcessing = False
                _IsSearching = False
                frmReport.DisplayMsg("Files with this file name (date/ID) do not exist")
                Exit Sub
        End Select

        _IsProcessing = True
        _IsSearching = False

        ' Process the server's response
        Dim recs() As String = _HRSCB.Records
        Dim recSize As Integer = recs(0).Length
        Dim size As Integer = 92
        Dim pos As Integer = 0
        Dim txt As String

        rptsize = CInt(recSize / size)
        ReDim rptIdServer(rptsize)

        For count = 1 To rptsize
            txt = recs(0).Substring(pos, size)
            rptIdServer(count - 1) = txt.Substring(2, 8)
            pos += size
        Next

        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Ends a request the server did not answer. It detaches the handler for the current fromPage
    ''' and itself, then clears both flags so the wait loops in GetServerData return.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            If fromPage = 1 Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage1Retrieval
            ElseIf fromPage = 2 Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval
            ElseIf fromPage = 3 Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage3Retrieval
            End If
        Catch ex As Exception
        End Try

        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try

        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Shows in the grid the reports flagged for the current tree (payroll flag for pyrreq, benefit
    ''' flag for bnrreq). rptListShown and rptDistFlagShown are compacted so that grid row N matches
    ''' entry N.
    ''' </summary>
    Private Sub FillPage1()
        rowCount = 0

        ReDim rptDefaultFlagShown(rptsize)
        ReDim rptListShown(rptsize)
        Dim rptDistFlagShown(rptsize) As String

        Dim Payroll2 As DataTable = New DataTable("Payroll2")
        Dim clm As DataColumn = New DataColumn("Reports")
        Payroll2.Columns.Add(clm)

        For count = 1 To rptsize
            If frmReport.selTree = "pyrreq" And rptPyFlag(count - 1) = "Y" Then
                Dim row As DataRow = Payroll2.NewRow
                row.Item(0) = rptList(count - 1)
                Payroll2.Rows.Add(row)
                rptListShown(rowCount) = rptList(count - 1)
                rptDistFlagShown(rowCount) = rptDefaultDistFlag(count - 1)
                rowCount += 1
            ElseIf frmReport.selTree = "bnrreq" And rptBnFlag(count - 1) = "Y" Then
                Dim row As DataRow = Payroll2.NewRow
                row.Item(0) = rptList(count - 1)
                Payroll2.Rows.Add(row)
                rptListShown(rowCount) = rptList(count - 1)
                rptDistFlagShown(rowCount) = rptDefaultDistFlag(count - 1)
                rowCount += 1
            End If
        Next

        With CType(qgrdNtPayrollList, TELTANORGridNET)
            CType(qgrdNtPayrollList, DataGridView).Columns.Clear()
            ' Column1 and Column2 are added before the data source is bound, so the bound
            ' "Reports" column lands at index 2, after the checkbox at 0 and the district choice
            ' at 1.
            CType(qgrdNtPayrollList, DataGridView).Columns.Add(Me.Column1)
            CType(qgrdNtPayrollList, DataGridView).Columns.Add(Me.Column2)
            Column2.Items.AddRange(New Object() {"Selected District", "All Districts"})
            CType(qgrdNtPayrollList, DataGridView).DataSource = Payroll2
            CType(qgrdNtPayrollList, DataGridView).Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
            CType(qgrdNtPayrollList, DataGridView).Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
            CType(qgrdNtPayrollList, DataGridView).Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable
            ' With these security flags, users cannot change the district choice for any row.
            Select Case userSecDiSelectFlag
                Case "L", "S", "A"
                    CType(qgrdNtPayrollList, DataGridView).Columns(1).ReadOnly = True
            End Select

            For count = 1 To rowCount
                ' A row is checked only when its rptDefaultFlagShown entry is "Y".
                If rptDefaultFlagShown(count - 1) = "Y" Then
                    CType(qgrdNtPayrollList, DataGridView).Item(0, count - 1).Value = True
                Else
                    CType(qgrdNtPayrollList, DataGridView).Item(0, count - 1).Value = False
                End If
                ' A server flag of "A" or "D" fixes the choice and locks the cell. Otherwise the
                ' default comes from the security flag or from the combo's second entry, and the
                ' cell stays editable unless the column was locked above.
                If rptDistFlagShown(count - 1) = "A" Then
                    CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).Value = "All Districts"
                    CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).ReadOnly = True
                ElseIf rptDistFlagShown(count - 1) = "D" Then
                    CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).Value = "Selected District"
                    CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).ReadOnly = True
                Else
                    If userSecDiSelectFlag = "A" Or CType(qcmbBxDis, ComboBox).SelectedIndex = 1 Then
                        CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).Value = "All Districts"
                    Else
                        CType(qgrdNtPayrollList, DataGridView).Item(1, count - 1).Value = "Selected District"
                    End If
                End If
            Next

            CType(qgrdNtPayrollList, DataGridView).Columns(1).Width = 130
            CType(qgrdNtPayrollList, DataGridView).Columns(2).Width = 330
        End With

        ' Publishes the visible row count to the main form.
        frmMain.rowC = rowCount
    End Sub

    ''' <summary>
    ''' Writes the 24 labels of each selected report into its numbered label controls. Unless a save
    ''' or retrieve has already been done on the main form, it also presets 30 combo boxes from the
    ''' user's security string.
    ''' </summary>
    Private Sub FillPage2()
        If selectPay320 = True Then
            For count As Integer = 1 To 24
                CType(qgrpBxPay320.Controls("qlbl320_" & count.ToString), Label).Text = pay320(count - 1).Trim
            Next
            If frmMain.saveClickPyrreq = False And frmMain.retrieveClickPyrreq = False Then
                If userSecPay320.Length > 0 Then
                    ' Spaces become zeros and the string is padded to 60 characters, giving 30
                    ' two-digit indexes. Example: "01 3" becomes "0103", so combo 1 gets index 1
                    ' and combo 2 gets index 3. Each combo needs enough items for the index it
                    ' receives, or setting SelectedIndex throws.
                    Dim orgSecGroup As String = userSecPay320.Replace(" "c, "0"c)
                    orgSecGroup = orgSecGroup.PadRight(60, "0"c)
                    For count As Integer = 1 To 30
                        Dim orgSecItem As String = orgSecGroup.Substring(count * 2 - 2, 2)
                        CType(qgrpBxPay320.Controls("qcmbBx320_" & count.ToString), ComboBox).SelectedIndex = CInt(orgSecItem)
                    Next
                End If
            End If
        End If

        If selectPay322 = True Then
            For count As Integer = 1 To 24
                CType(qgrpBxPay322.Controls("qlbl322_" & count.ToString), Label).Text = pay322(count - 1).Trim
            Next
            If frmMain.saveClickPyrreq = False And frmMain.retrieveClickPyrreq = False Then
                If userSecPay322.Length > 0 Then
                    Dim orgSecGroup As String = userSecPay322.Replace(" "c, "0"c)
                    orgSecGroup = orgSecGroup.PadRight(60, "0"c)
                    For count As Integer = 1 To 30
                        Dim orgSecItem As String = orgSecGroup.Substring(count * 2 - 2, 2)
                        CType(qgrpBxPay322.Controls("qcmbBx322_" & count.ToString), ComboBox).SelectedIndex = CInt(orgSecItem)
                    Next
                End If
            End If
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Loads the report list for the entered ID and district.
    ''' </summary>
    Private Sub qbttnLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnLoad.Click

        fromPage = 1
        GetServerData()

    End Sub

    ''' <summary>
    ''' Guards the second tab: the switch is bounced back to tab 0 until a list has loaded. Each
    ''' group box is enabled only for a report whose row is checked in the grid. For bnrreq the
    ''' payroll-only groups are hidden, and PAY320 and PAY322 move to the top.
    ''' </summary>
    Private Sub qtbCntrlReprint_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles qtbCntrlReprint.SelectedIndexChanged
        If qtbCntrlReprint.SelectedIndex = 1 Then
            If page1Click = False Then
                qtbCntrlReprint.SelectedIndex = 0
                Exit Sub
            End If
            qgrpBxPay270.Enabled = False
            qgrpBxPay280.Enabled = False
            qgrpBxPay282.Enabled = False
            qgrpBxPay320.Enabled = False
            qgrpBxPay322.Enabled = False
            qgrpBxPay510.Enabled = False
            If frmReport.selTree = "bnrreq" Then
                qgrpBxPay270.Visible = False
                qgrpBxPay280.Visible = False
                qgrpBxPay282.Visible = False
                qgrpBxPay510.Visible = False
                qgrpBxPay320.Location = New Point(16, 29)
                qgrpBxPay322.Location = New Point(16, 382)
                TeltanorLabel8.Visible = False
                qrdBttn320Y.Visible = False
                qrdBttn320N.Visible = False
                TeltanorLabel34.Visible = False
                qrdBttn322Y.Visible = False
                qrdBttn322N.Visible = False
            End If
            With CType(qgrdNtPayrollList, TELTANORGridNET)
                For count = 0 To rowCount - 1
                    If .Item(0, count).Value IsNot Nothing Then
                        If CBool(.Item(0, count).Value) = True Then
                            ' Only the first eight characters, the ID part of the list text, are
                            ' searched, so program names inside the description do not match.
                            If rptListShown(count).Substring(0, 8).Contains("PAY270") Then
                                selectPay270 = True
                                qgrpBxPay270.Enabled = True
                            End If
                            If rptListShown(count).Substring(0, 8).Contains("PAY280") Then
                                selectPay280 = True
                                qgrpBxPay280.Enabled = True
                            End If
                            If rptListShown(count).Substring(0, 8).Contains("PAY282") Then
                                selectPay282 = True
                                qgrpBxPay282.Enabled = True
                            End If
                            If rptListShown(count).Substring(0, 8).Contains("PAY320") Then
                                selectPay320 = True
                                qgrpBxPay320.Enabled = True
                            End If
                            If rptListShown(count).Substring(0, 8).Contains("PAY322") Then
                                selectPay322 = True
                                qgrpBxPay322.Enabled = True
                            End If
                            If rptListShown(count).Substring(0, 8).Contains("PAY510") Then
                                selectPay510 = True
                                qgrpBxPay510.Enabled = True
                            End If
                        End If
                    End If
                Next
            End With
            ' The labels for PAY320 and PAY322 come from the server, so they are requested only
            ' when one of those reports is selected.
            If selectPay320 Or selectPay322 Then
                fromPage = 2
                GetServerData()
            End If
        End If
    End Sub


End Class
