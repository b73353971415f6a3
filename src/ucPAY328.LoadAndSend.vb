Imports System.Text
Imports System.Threading
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Partial Public Class ucPAY328
    Inherits System.Windows.Forms.UserControl

#Region " Load "

    ''' <summary>
    ''' The same start as PAY329 (BNRQST security, history width, file grid, Y/N lists, districts)
    ''' plus what PAY328 adds: the benefit columns and their labels, the account grid and the
    ''' comment-line search lists.
    ''' </summary>
    Private Sub ucPAY328_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The same widths, 8 or 6, are used when GetData writes the history range.
        Dim width As Integer = If(EntryPoint._MySocketProxy.ServerDataType = "QDBI", 8, 6)
        qtxtHistoryFrom.MaxLength = width
        qtxtHistoryTo.MaxLength = width
        ' The mask starts on its first entry, and GetUserSec may then switch it to the BNRQST
        ' default.
        qcmbBxSsnMask.SelectedIndex = 0
        GetUserSec()
        FormatFileGrid()
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        ' FormatMainGrid must run before LoadGrid, because SetupGridAcct builds _strDefaultAcct
        ' and sets up internalAcctControl, and LoadGrid uses both.
        FormatMainGrid()
        LoadGrid()
        ' This runs last, and Load does not return until the label request is answered or times
        ' out.
        GetBenefitLabels()
        ' If this changes the tab, the tab handler resets which clear commands show on the report
        ' form.
        tabctrlReports.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' BNRQST: file mnemonic (1-2), allow blank range (3), default SSN mask (4).
    ''' </summary>
    Private Sub GetUserSec()
        Dim multiple As Boolean = False
        Dim entries As Dictionary(Of String, IMasterfileRetriever) =
            QSSXDSProxy.USERSECRequestAll(New TELTANORSystem.Databases.QSSCUSTM.USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, multiple)
        usersecBNRQST = ""
        ' Each entry whose trimmed key is BNRQST adds its Parms fitted to 70 characters, so two
        ' such entries give 140. Only the first four positions are read.
        For Each kvpEntry As KeyValuePair(Of String, IMasterfileRetriever) In entries
            If kvpEntry.Key.Trim = "BNRQST" Then
                usersecBNRQST &= CoreRoutines.GetFixedLengthString(DirectCast(kvpEntry.Value, TELTANORSystem.Databases.QSSCUSTM.USERSEC256).Parms, 70, " "c, True)
            End If
        Next
        ' With no BNRQST entry, 60 blanks stand in, so Substring(0, 2), (2, 1) and (3, 1) still
        ' find characters. The mnemonic then falls back to "PE", the blank-range flag is a blank
        ' and the mask is left as it is.
        If usersecBNRQST = "" Then usersecBNRQST = Space(60)
        ApplyUserSecDefaults()
    End Sub

    Private Sub ApplyUserSecDefaults()
        ' Positions 0-1 hold the file mnemonic; two blanks there mean "PE" is used.
        qtxtFileMnemonic.Text = If(usersecBNRQST.Substring(0, 2) <> "  ", usersecBNRQST.Substring(0, 2), "PE")
        ' Position 3, upper-cased, becomes the mask only when the list holds that exact item;
        ' otherwise the current mask stays.
        If qcmbBxSsnMask.Items.Contains(usersecBNRQST.Substring(3, 1).ToUpper) Then
            qcmbBxSsnMask.SelectedItem = usersecBNRQST.Substring(3, 1).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Sixteen rows of seven history file names (10 characters on QDBI, else 8).
    ''' </summary>
    Private Sub FormatFileGrid()
        ' The same seven column objects are reused on each call, so Columns.Clear must remove them
        ' before they are added again.
        Dim cols() As DataGridViewTextBoxColumn = {_textCol1, _textCol2, _textCol3, _textCol4, _textCol5, _textCol6, _textCol7}
        With qgrdFiles
            .CurrentCell = Nothing
            .Rows.Clear()
            .Columns.Clear()
            .ClearGrid()
            For i As Integer = 0 To 6
                ' The 10 or 8 matches the width that ProcessFiles cuts names at and that GetData
                ' writes them at.
                cols(i).MaxInputLength = If(EntryPoint._MySocketProxy.ServerDataType = "QDBI", 10, 8)
                cols(i).Name = "Col" & i.ToString
                cols(i).HeaderText = ""
                cols(i).Width = 100
                .Columns.Add(cols(i))
            Next
            ' 16 rows of 7 give 112 cells, the most names ProcessFiles places and GetData sends.
            For i As Integer = 0 To 15
                .AddRow()
            Next
        End With
    End Sub

    ''' <summary>
    ''' Arguments after cmb alternate key and description, so there must be an even number of them
    ''' and at least one pair, since index 0 is selected. The columns are added only the first time,
    ''' so a table can be filled again.
    ''' </summary>
    Private Shared Sub FillList(ByVal table As DataTable, ByVal cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox, ByVal ParamArray pairs() As String)
        table.Clear()
        If table.Columns.Count = 0 Then
            table.Columns.Add("Key", GetType(String))
            table.Columns.Add("Description", GetType(String))
        End If
        ' ("Y", "Yes", "N", "No") gives the rows Y/Yes and N/No.
        For i As Integer = 0 To pairs.Length - 1 Step 2
            table.Rows.Add(pairs(i), pairs(i + 1))
        Next
        cmb.Items.Clear()
        ' Items is cleared first because the list then takes its entries from the table.
        cmb.DataSource = table
        cmb.ValueMember = "Key"
        cmb.DisplayMember = "Description"
        cmb.SelectedIndex = 0
    End Sub

    Private Sub LoadHardCodedDropDowns()
        FillList(_dtIncludeCancelled, qcmbIncludeCancelled, "Y", "Yes", "N", "No")
        FillList(_dtInterpret, qcmbInterpretDate, "Y", "Yes", "N", "No")
        FillList(_dtIncludePR, qcmbIncludeTransfers, "Y", "Yes", "N", "No")
        ' FillList and ClearField select index 0, so the first pair is the default: "N" for case
        ' sense and "L" for sort.
        FillList(_dtCaseSense, qcmbCaseSense, "N", "No", "Y", "Yes")
        FillList(_dtSort, qcmbBxSort, "L", "L - Leave group", "A", "A - Alpha")
        FillList(_dtDetail, qcmbDetailLevel, "1", "Benefit History Detail", "2", "Benefit History Summary")
        ' The first row has an empty key and empty text, so the default sends a blank. Then come 1
        ' to 9, each with the same key and text.
        Dim sizes As New List(Of String) From {"", ""}
        For i As Integer = 1 To 9
            sizes.Add(i.ToString)
            sizes.Add(i.ToString)
        Next
        FillList(_dtCLSize, qcmbCLSize, sizes.ToArray)
        FillList(_dtCLSlot, qcmbCLSlot, sizes.ToArray)
        ' Keys "01" to "24" fill the 2 characters GetData sends for each benefit column, and an
        ' empty first entry leads them.
        Dim columns As New List(Of String) From {"", ""}
        For i As Integer = 1 To 24
            columns.Add(i.ToString("00"))
            columns.Add(i.ToString("00"))
        Next
        Dim tables() As DataTable = {_dtBen1, _dtBen2, _dtBen3, _dtBen4, _dtBen5, _dtBen6, _dtBen7, _dtBen8, _dtBen9, _dtBen10, _dtBen11, _dtBen12,
                                     _dtBen13, _dtBen14, _dtBen15, _dtBen16, _dtBen17, _dtBen18, _dtBen19, _dtBen20, _dtBen21, _dtBen22, _dtBen23, _dtBen24}
        ' Each benefit list gets its own table, tables(i) going with qcmbBenefit(i + 1).
        For i As Integer = 0 To 23
            FillList(tables(i), BenefitCombo(i + 1), columns.ToArray)
        Next
    End Sub

    Private Function BenefitCombo(ByVal n As Integer) As TELTANORSystem.GUI.Controls.TELTANORComboBox
        ' n is 1-based and must name an existing control, since (0) of an empty Find result
        ' throws. The same holds for SSNDistrict and SSNBox.
        Return DirectCast(Controls.Find("qcmbBenefit" & n.ToString, True)(0), TELTANORSystem.GUI.Controls.TELTANORComboBox)
    End Function

    Private Function SSNDistrict(ByVal n As Integer) As TELTANORSystem.GUI.Controls.TELTANORComboBox
        Return DirectCast(Controls.Find("qcmbSSNDi" & n.ToString, True)(0), TELTANORSystem.GUI.Controls.TELTANORComboBox)
    End Function

    Private Function SSNBox(ByVal n As Integer) As MaskedTextBox
        Return DirectCast(Controls.Find("mskSSN" & n.ToString, True)(0), MaskedTextBox)
    End Function

    ''' <summary>
    ''' "All Districts" and the districts the user may report on, in the report district and the
    ''' ten SSN district lists; pay328ld fixes them on the logon district.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        ' The six leading blanks give "All Districts" a blank number in its first 2 or 3
        ' characters, which GetData reads as the district.
        Dim names As New List(Of String) From {"      All Districts"}
        For Each kvpEntry As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
            Dim dist As TELTANORSystem.Databases.PERPAY.DISTRICT = DirectCast(kvpEntry.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)
            ' The logon district's name is kept for the fallback entry added below.
            If dist.No = TELTANORClass.UserDiNo Then holdLDistrictName = dist.Name
            ' Entries read "No - Name", and GetData takes the first 2 (or 3 on QDBI) characters of
            ' the selected text as the district number. Duplicate entries are skipped.
            If IsDistrictAllowed(dist.No) OrElse dist.No = TELTANORClass.UserDiNo Then
                If Not names.Contains(dist.No & " - " & dist.Name) Then names.Add(dist.No & " - " & dist.Name)
            End If
        Next
        ' The logon district is added if it is not listed yet, with the name kept above, or with
        ' an empty name if none was found.
        If Not names.Exists(Function(n) n.StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal)) Then
            names.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
        End If
        ' On the pay328ld tree the lists start on the logon district, which the lines above make
        ' sure is present. Otherwise they start on "All Districts".
        intLogonDist = If(frmReport.selTree = "pay328ld", names.FindIndex(Function(n) n.StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal)), 0)
        Dim lists As New List(Of TELTANORSystem.GUI.Controls.TELTANORComboBox) From {qcmbDistrict}
        For i As Integer = 1 To 10
            lists.Add(SSNDistrict(i))
        Next
        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In lists
            cmb.Items.Clear()
            cmb.Items.AddRange(names.ToArray)
            cmb.SelectedIndex = intLogonDist
            ' On pay328ld the lists are locked to the logon district, and ClearField returns them
            ' to intLogonDist.
            cmb.Enabled = (frmReport.selTree <> "pay328ld")
        Next
    End Sub

    ''' <summary>
    ''' The benefit names of the 24 columns: the PAY320 labels (HRXSUB 12/05).
    ''' </summary>
    Private Sub GetBenefitLabels()
        ' The task info lives on shared EntryPoint objects, so each request sets it again before
        ' sending, as qbttnListFiles does.
        With EntryPoint._TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        EntryPoint._HRSocketProxy.TaskInfo = EntryPoint._TaskInformation
        ' The records are cached so that ProcessLabels can read Records(0) once the receive
        ' completes. ResetRecords drops those of an earlier request.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        _strCallType = "labels"
        _IsSearching = True
        ' The handlers are attached before SendCommand so the reply cannot be missed.
        ' ProcessLabels and HandleTimeout each detach them and clear _IsSearching.
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessLabels
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._HRSocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._HRSocketProxy.TaskInfo, "12", "05", "00", "Y", "YN".PadRight(52)))
        ' DoEvents keeps messages flowing while this loop waits for _IsSearching to be cleared by
        ' either handler.
        While _IsSearching
            Application.DoEvents()
        End While
    End Sub

    Private Sub ProcessLabels(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET,
                              ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessLabels
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' Status "04", or no first record, leaves the labels as they were.
        If MH.strStatus <> "04" AndAlso EntryPoint._HRSCB.Records IsNot Nothing AndAlso EntryPoint._HRSCB.Records(0) IsNot Nothing Then
            ' Padding to 192 (24 columns of 8) keeps every Substring in range when the record is
            ' shorter. Label 3, for example, is characters 16-23.
            Dim labels As String = EntryPoint._HRSCB.Records(0).PadRight(192)
            For i As Integer = 1 To 24
                Controls.Find("qlblBenefit" & i.ToString, True)(0).Text = labels.Substring((i - 1) * 8, 8).Trim
            Next
        End If
        _IsSearching = False
    End Sub

    ''' <summary>
    ''' Ten account ranges: a lookup button column and the account column (all '?' = not used).
    ''' </summary>
    Private Sub FormatMainGrid()
        With grdMain
            .Editable = True
            .ReadOnly = False
            .Columns.Add(_LookupCol)
            .Columns(CAccountLookup).Name = "AcctLookup"
            .Columns(CAccountLookup).HeaderText = ""
            .Columns(CAccountLookup).Width = 20
            ' This runs between the two column additions, so the account class and _strDefaultAcct
            ' are ready before the account column exists.
            SetupGridAcct()
            .Columns.Add(_AcctCol)
            .Columns(CAccount).Name = "Account"
            ' The header uses the district's account title when _booDistrictFound is set.
            .Columns(CAccount).HeaderText = If(_booDistrictFound, CurrentDistRecord.AcctTitle, "Account")
            .Columns(CAccount).Width = 300
        End With
    End Sub

    Private Sub SetupGridAcct()
        With grdMain.GlobalAccountClass
            .ClearAcctInfo()
            .AllowQuestionMark = True
            .AllowLookUp = False
            .AllowDropList = False
            .FldCount = CurrentDistRecord.AcNoFields
            _strDefaultAcct = ""
            For i As Integer = 0 To CurrentDistRecord.AcNoFields - 1
                .FldLen(i) = CurrentDistRecord.AcFieldLen(i)
                ' The default account is '?' repeated for every field; fields of 4 and 3 give
                ' "???????". LoadGrid shows it, and GetData treats a row equal to it as unused.
                _strDefaultAcct &= New String("?"c, CInt(CurrentDistRecord.AcFieldLen(i)))
                .FldDelimiter(i) = CChar(CurrentDistRecord.AcFieldDelim(i))
                .FldDefaultFillChar(i) = "?"c
                ' Here a field counts as numeric unless its type is "A" in any case.
                ' SetUpAccountDataEntry counts only "N".
                .FldNumeric(i) = (UCase(CurrentDistRecord.AcFieldType(i)) <> "A")
            Next
            .FldPresetAllFields = Space(CInt(CurrentDistRecord.AcctclassLen))
            .Setup()
        End With
        grdMain.GlobalGLDSYSDistrict = CurrentDistRecord
        ' internalAcctControl, set up from the same district, formats and reads the account text
        ' in LoadGrid, UpdateClipText and GetData.
        SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)
    End Sub

    Private Sub SetUpAccountDataEntry(ByRef actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass, ByVal district As TELTANORSystem.Databases.GLDSYS.DISTRICT)
        ' A failing step is skipped and the rest still run.
        On Error Resume Next
        With actin
            .FldCount = district.AcNoFields
            For i As Integer = 0 To district.AcNoFields - 1
                .FldLen(i) = district.AcFieldLen(i)
                .FldDelimiter(i) = CChar(district.AcFieldDelim(i))
                .FldNumeric(i) = (district.AcFieldType(i) = "N")
            Next
            .AcctTitle = district.AcctTitle
            .AllowLookUp = False
            ' The district and the year are each formatted to at least two digits, so district 7
            ' with year 5 gives "AccountEntryList0705". LaunchAccountLookup builds its name from
            ' the raw values.
            .DataName = "AccountEntryList" & String.Format("{0:00}", CInt(district.No)) & String.Format("{0:00}", CInt(TELTANORClass.UserYear))
            .Setup()
        End With
    End Sub

    Private Sub LoadGrid()
        grdMain.ClearGrid()
        For i As Integer = 0 To 9
            grdMain.AddRow()
            ' Each of the ten rows starts as the all-'?' default, formatted with its delimiters.
            grdMain.SetCellValue(CAccount, i, internalAcctControl.FormatAcct(_strDefaultAcct))
        Next
    End Sub

#End Region

#Region " Account lookup "

    Private Sub grdMain_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseClick
        ' A click while the current column is the lookup column opens the lookup.
        If grdMain.ColIndex = CAccountLookup Then LaunchAccountLookup()
    End Sub

    Private Sub LaunchAccountLookup()
        GLLookupWrapper.DontReturnAcct = False
        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite
        GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORClass.UserDiNo & TELTANORClass.UserYear
        ' A nonzero InitLookup only shows the message and starts nothing.
        If GLLookupWrapper.InitLookup <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
        Else
            GLLookupWrapper.ShowLookUp(Nothing)
            ' The worker starts only if it is idle, so a second launch during a wait shares the
            ' wait already running.
            If Not BackgroundWorker2.IsBusy Then BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Waits off the UI thread for the account the lookup returns, then writes it into the
    ''' current row of the account grid on the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Dim clipText As String = ""
            ' The loop polls every 100 ms and ends only when AccountReturned gives non-blank text.
            Do While clipText.Trim.Length <= 0
                clipText = GLLookupWrapper.AccountReturned
                Thread.Sleep(100)
            Loop
            ' BeginInvoke moves the update to the UI thread, since the grid may only be changed on
            ' the thread that created it.
            Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), New Object() {clipText})
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateClipText(ByVal clipText As String)
        internalAcctControl.ClipText = clipText
        ' The account goes into the row that is current when it arrives, which may differ from the
        ' row clicked.
        grdMain.SetCellValue(CAccount, grdMain.GetCurrentRow, internalAcctControl.FormattedText)
    End Sub

#End Region

#Region " History files "

    Private Sub qbttnListFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnListFiles.Click
        ' Dates are checked only with interpret-date "Y", passing BNRQST position 2. A True result
        ' stops the listing before anything is sent.
        If qcmbInterpretDate.SelectedValue.ToString = "Y" AndAlso
           frmReport.PAY328CheckDates(qtxtHistoryFrom, qtxtHistoryTo, "Y", usersecBNRQST.Substring(2, 1)) Then
            Exit Sub
        End If
        ' Disabling the control keeps the user out until the reply ends the wait below.
        Me.Enabled = False
        ' The grid is emptied so names from an earlier listing do not mix with the new ones.
        FormatFileGrid()
        _strCallType = "files"
        With EntryPoint._TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        EntryPoint._HRSocketProxy.TaskInfo = EntryPoint._TaskInformation
        ' Without caching, each message reaches ProcessFiles through NotifyProcessCommand as it
        ' arrives.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' The 20 parameter characters are the mnemonic upper-cased to 2, the from and to dates at
        ' 8 each, the interpret flag, then "Y" if BNRQST position 2 is "1" or else a blank.
        EntryPoint._HRSocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._HRSocketProxy.TaskInfo, "12", "8", "00", "Y",
            qtxtFileMnemonic.Text.ToUpper.PadRight(2) & FormatDate(qtxtHistoryFrom.Text).PadRight(8) & FormatDate(qtxtHistoryTo.Text).PadRight(8) &
            qcmbInterpretDate.SelectedValue.ToString & If(usersecBNRQST.Substring(2, 1) = "1", "Y", " ")))
        ' The loop waits until the end, error or timeout handler clears both flags.
        While _IsSearching OrElse _IsProcessing
            Application.DoEvents()
        End While
        ' The flag is set by ProcessFiles when names beyond 112 arrived and were dropped.
        If _booFilesFound112 Then MsgBox("More than 112 History Files were found for the entered range.")
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Each data message holds NumRecs names of 10 (QDBI) or 8 characters, laid into the grid
    ''' seven to a row; at most 112.
    ''' </summary>
    Private Sub ProcessFiles(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET,
                             ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' "01" opens a listing and resets the count, "02" carries names, and "03" or "04" ends it,
        ' "04" with an error text.
        Select Case MH.strStatus
            Case "01"
                _intFilesFound = 0
                _booFilesFound112 = False
            Case "02"
                Dim size As Integer = If(EntryPoint._MySocketProxy.ServerDataType = "QDBI", 10, 8)
                ' With width 8, record i = 2 is characters 17-24 of strInfo.
                For i As Integer = 0 To CInt(MH.strNum_Recs) - 1
                    ' Once 112 names are placed, the rest of every message is dropped.
                    If _intFilesFound >= 112 Then
                        _booFilesFound112 = True
                        Exit For
                    End If
                    ' Names fill across the row and then down; the ninth name (count 8) goes to
                    ' column 1 of row 1.
                    qgrdFiles.SetCellValue(_intFilesFound Mod 7, _intFilesFound \ 7, Mid(strInfo, i * size + 1, size))
                    _intFilesFound += 1
                Next
            Case "03", "04"
                RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                If MH.strStatus = "04" Then MessageBox.Show(strInfo, "RalviDor")
                _IsProcessing = False
                _IsSearching = False
        End Select
    End Sub

    ''' <summary>
    ''' All three handlers are detached whichever request was waiting, and clearing both flags ends
    ''' the wait loops of GetBenefitLabels and qbttnListFiles.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessLabels
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = False
        _IsProcessing = False
    End Sub

#End Region

#Region " Send and clear "

    Public Shared Sub Send(ByRef msgSend As String)
        ' The header has the same layout as ucPAF305.Send; the record comes from the instance held
        ' in frmReport.PAY328.
        msgSend = "00" & TELTANORClass.UserDiNo.PadLeft(3, "0"c) & TELTANORClass.UserYear.PadLeft(4, "0"c) &
            TELTANORClass.UserSite.PadLeft(4, "0"c) & Space(37) & "pay328st.!pjsch.!pact         " & frmReport.PAY328.GetData()
    End Sub

    ''' <summary>
    ''' PAY329's record (title, district, BNRQST flag, cancelled, detail, history range, 112 files
    ''' padded with $NULL, transfers, SSN mask) followed by what PAY328 adds: sort, ten SSNs with
    ''' their districts, 24 benefit columns, ten account ranges (40, '?' filled), the comment-line
    ''' size and slot, search text, case sense and repeat-name flags.
    ''' </summary>
    Private Function GetData() As String
        ' Several widths depend on the server type: the district takes 3 or 2, the history dates 8
        ' or 6 and the file names 10 or 8.
        Dim qdbi As Boolean = (EntryPoint._MySocketProxy.ServerDataType = "QDBI")
        Dim distWidth As Integer = If(qdbi, 3, 2)
        Dim fileWidth As Integer = If(qdbi, 10, 8)
        Dim sb As New StringBuilder(4000)
        With sb
            .Append(Space(2))
            .Append(CoreRoutines.GetFixedLengthString(qtxtBxRpTitle.Text, 30, " "c, True))
            ' "All Districts" trims to empty here and is filled to the width with '0' on QDBI, or
            ' with blanks otherwise.
            .Append(CoreRoutines.GetFixedLengthString(qcmbDistrict.SelectedItem.ToString.Substring(0, distWidth).Trim, distWidth, If(qdbi, "0"c, " "c), False))
            ' BNRQST position 2 goes straight into the record.
            .Append(usersecBNRQST.Substring(2, 1))
            .Append(CoreRoutines.GetFixedLengthString(qcmbIncludeCancelled.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(qcmbDetailLevel.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(FormatDate(qtxtHistoryFrom.Text), If(qdbi, 8, 6), " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(FormatDate(qtxtHistoryTo.Text), If(qdbi, 8, 6), " "c, True))
            .Append(Space(2))
            Dim files As Integer = 0
            ' Cells are read row by row, left to right, and blanks are skipped, so names are
            ' packed with no gaps, 112 at most.
            For r As Integer = 0 To qgrdFiles.RowCount - 1
                For c As Integer = 0 To qgrdFiles.ColumnCount - 1
                    Dim v As Object = qgrdFiles.GetCellValue(c, r)
                    If v IsNot Nothing AndAlso v.ToString.Trim <> "" AndAlso files < 112 Then
                        .Append(CoreRoutines.GetFixedLengthString(If(qdbi, v.ToString.ToUpper, v.ToString), fileWidth, " "c, True))
                        files += 1
                    End If
                Next
            Next
            ' The remaining slots hold "$NULL" padded to the name width, so 5 names leave 107 of
            ' them and the block is always 112 names long.
            For i As Integer = files + 1 To 112
                .Append("$NULL".PadRight(fileWidth))
            Next
            .Append(CoreRoutines.GetFixedLengthString(qcmbIncludeTransfers.SelectedValue.ToString, 1, " "c, True))
            ' The mask list holds plain strings, so its SelectedItem is sent; the lists filled by
            ' FillList send SelectedValue instead.
            .Append(CoreRoutines.GetFixedLengthString(qcmbBxSsnMask.SelectedItem.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(qcmbBxSort.SelectedValue.ToString, 1, " "c, True))
            For i As Integer = 1 To 10
                ' A blank SSN sends distWidth + 9 blanks, and its district is ignored.
                If SSNBox(i).Text.Trim = "" Then
                    .Append(Space(distWidth + 9))
                Else
                    ' "All Districts" in an SSN row gives an empty number, filled with '0'.
                    Dim dist As String = SSNDistrict(i).SelectedItem.ToString.Substring(0, distWidth).Trim
                    .Append(CoreRoutines.GetFixedLengthString(dist, distWidth, "0"c, False))
                    .Append(CoreRoutines.GetFixedLengthString(SSNBox(i).Text, 9, " "c, True))
                End If
            Next
            For i As Integer = 1 To 24
                ' A list with no value sends two blanks, the same as its empty first entry.
                Dim col As Object = BenefitCombo(i).SelectedValue
                .Append(CoreRoutines.GetFixedLengthString(If(col Is Nothing, "", col.ToString), 2, " "c, True))
            Next
            For r As Integer = 0 To 9
                ' Each row is parsed through internalAcctControl. A row still equal to the all-'?'
                ' default sends 40 blanks, and any other row sends its ClipText filled to 40 with
                ' '?'.
                internalAcctControl.Text = grdMain.Item(CAccount, r).Value.ToString
                If internalAcctControl.ClipText <> _strDefaultAcct Then
                    .Append(CoreRoutines.GetFixedLengthString(internalAcctControl.ClipText, 40, "?"c, True))
                Else
                    .Append(Space(40))
                End If
            Next
            .Append(CoreRoutines.GetFixedLengthString(qcmbCLSize.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(qcmbCLSlot.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(qtxtSearchOn.Text, 10, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(qcmbCaseSense.SelectedValue.ToString, 1, " "c, True))
            .Append(If(qchkRepeatEmpName.Checked, "Y", "N"))
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' With no part (Clear Tab) the current tab is cleared; the clear drop-down clears one part:
    ''' Files, Benefits, Accounts, SSN or OtherAll (the other selections).
    ''' </summary>
    Public Sub ClearField(Optional ByVal part As String = "")
        ' With no part, tab 0 clears the report fields and the file grid, and any other tab clears
        ' everything else.
        If part = "" Then part = If(tabctrlReports.SelectedIndex = 0, "Report", "All")
        If part = "Report" Then
            qtxtBxRpTitle.Text = ""
            ' The mnemonic and mask go back to the BNRQST defaults rather than to blanks.
            ApplyUserSecDefaults()
            qcmbDistrict.SelectedIndex = intLogonDist
            For Each cmb As ComboBox In {qcmbDetailLevel, qcmbIncludeCancelled, qcmbInterpretDate, qcmbBxSort}
                cmb.SelectedIndex = 0
            Next
            qtxtHistoryFrom.Text = ""
            qtxtHistoryTo.Text = ""
        End If
        ' Clearing the report fields also empties the file grid.
        If part = "Report" OrElse part = "Files" Then FormatFileGrid()
        If part = "All" OrElse part = "Benefits" Then
            For i As Integer = 1 To 24
                BenefitCombo(i).SelectedIndex = 0
            Next
        End If
        If part = "All" OrElse part = "Accounts" Then LoadGrid()
        If part = "All" OrElse part = "SSN" Then
            ' Here the mask goes to its first entry, not to the BNRQST default the report path
            ' applies.
            qcmbBxSsnMask.SelectedIndex = 0
            For i As Integer = 1 To 10
                SSNDistrict(i).SelectedIndex = intLogonDist
                SSNBox(i).Text = ""
            Next
        End If
        If part = "All" OrElse part = "OtherAll" Then
            ' Index 0 gives transfers "Y", a blank size and slot, and case sense "N".
            For Each cmb As ComboBox In {qcmbIncludeTransfers, qcmbCLSize, qcmbCLSlot, qcmbCaseSense}
                cmb.SelectedIndex = 0
            Next
            qtxtSearchOn.Text = ""
            qchkRepeatEmpName.Checked = False
        End If
    End Sub

#End Region

End Class
