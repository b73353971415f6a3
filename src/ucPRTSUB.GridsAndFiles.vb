' Resets a four-tab report-selection control, builds an account-entry grid from the current
' district's account layout, filters keystrokes in numeric boxes and lists history files from the
' server. The account grid path runs FormatMainGrid, which calls SetupGridAcct to set the field
' layout and build the "?" default account. LoadGrid then fills rows with that default, formatted
' by internalAcctControl. For file listing, qbttnListFiles_Click sends one request and pumps
' messages until ProcessFiles or HandleTimeout clear the shared _IsSearching and _IsProcessing
' flags. Meanwhile ProcessFiles fills qgrdFiles from the replies.
Imports System.ComponentModel
Imports System.Threading
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds an eight-character year, month, day string, zero-padding month and day by checking
    ''' their text length. Month 3 becomes "03" and month 11 stays "11", so year 2021, month 3, day
    ''' 7 gives "20210307". The sentinel date in the If returns eight spaces, which keeps the same
    ''' width.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim strDate As String = ""

        If myDate = #12/31/1899# Then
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
    ''' Resets only the tab that is currently selected. Index 0 to 3 match the tab comments below,
    ''' and any other index does nothing.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlReports.SelectedIndex
            Case 0 'Pay Rate Substitution

                modGlobal.ClearControls2(TabPage1.Controls)
                ' Restores the district choice to the position saved in _intholdlogongdistpos
                ' rather than leaving the cleared state.
                qcmbDistrict.SelectedIndex = _intholdlogongdistpos
                ' The position range defaults to the widest six-digit span, so an untouched range
                ' selects every position.
                qtxtPositionFrom.Text = "000000"
                qtxtPositionTo.Text = "999999"
                qtxtSourceYear.Text = TELTANORClass.UserYear
                ' Single characters of _usersecPRTSUB, read with the one-based Mid, act as
                ' per-user default flags for the checkboxes below.
                If Mid(_usersecPRTSUB, 7, 1) <> "N" And Mid(_usersecPRTSUB, 6, 1) <> "n" Then
                    qchkInclTerm.Checked = True
                End If
                If Mid(_usersecPRTSUB, 8, 1) = "Y" Or Mid(_usersecPRTSUB, 6, 1) = "y" Then
                    qchkInclStartEndDates.Checked = True
                End If
                If Mid(_usersecPRTSUB, 9, 1) = "Y" Or Mid(_usersecPRTSUB, 6, 1) = "y" Then
                    qchkInclCancelled.Checked = True
                End If
                If Mid(_usersecPRTSUB, 10, 1) = "Y" Or Mid(_usersecPRTSUB, 6, 1) = "y" Then
                    qchkInclPayTransfers.Checked = True
                End If

            Case 1 'Pay Rate Change
                modGlobal.ClearControls2(TabPage2.Controls)
                ' Refills the account grid with ten default rows, then clears the separate
                ' account-fields control.
                Call LoadGrid()
                UcMFAccountFields1.ClearField()

            Case 2 'Retro Pay Change
                modGlobal.ClearControls2(tabReportSelections.Controls)
                FormatFileGrid()
                ' Characters 5 and 6 of _usersecPRTSUB hold a saved file mnemonic. If both are
                ' blank, "PA" is used instead.
                If Mid(_usersecPRTSUB, 5, 2) <> "  " Then
                    qtxtFileMnemonic.Text = Mid(_usersecPRTSUB, 5, 2)
                Else
                    qtxtFileMnemonic.Text = "PA"
                End If

            Case 3 'Total Yr Pay
                modGlobal.ClearControls2(tabSSN.Controls)
                qtxtPLPayType.Text = "RET"
                qchkIncludeTotals.Checked = True
                qtxtTargetYear.Text = TELTANORClass.UserYear

        End Select
    End Sub
    ''' <summary>
    ''' Opens the account lookup screen and hands the wait for the chosen account to
    ''' BackgroundWorker2, so the UI thread is not blocked. The session, district, year and site are
    ''' copied onto GLLookupWrapper before InitLookup, because the lookup reads them when it starts.
    ''' </summary>
    Private Sub LaunchAccountLookup()
        Cursor.Current = Cursors.WaitCursor

        Call frmMain.DisplayStatus("Loading account lookup")
        Application.DoEvents()

        ' Leaving DontReturnAcct False is what lets AccountReturned yield a value for the worker
        ' to pick up.
        GLLookupWrapper.DontReturnAcct = False

        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite
        GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORClass.UserDiNo & TELTANORClass.UserYear

        ' A nonzero result from InitLookup means another lookup screen is open. The user is told,
        ' and nothing else runs.
        If GLLookupWrapper.InitLookup() <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - " &
                   "Please close current QSSGLAccountLookup screen", vbOKOnly)
        Else
            Try
                Call frmMain.DisplayStatus("")
                GLLookupWrapper.ShowLookUp(Nothing)

                ' The busy check keeps a second lookup from starting a second polling worker while
                ' one is still waiting.
                If Not BackgroundWorker2.IsBusy Then
                    BackgroundWorker2.RunWorkerAsync()
                End If

            Catch ex As Exception

            End Try
        End If

        Call frmMain.DisplayStatus("")
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs on a worker thread. It polls AccountReturned every 100 ms and stays in the loop while
    ''' the returned text is blank or whitespace. The first non-blank string is passed to
    ''' UpdateAccountClass.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Dim strAcctInfo As String = ""

            While strAcctInfo.Trim.Length <= 0
                strAcctInfo = GLLookupWrapper.AccountReturned()
                Thread.Sleep(100)
            End While
            UpdateAccountClass(strAcctInfo)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds _dtFieldData and qlstBxFields from the 16 account-field slots (0 to 15) of
    ''' CurrentDistRecord, and only when a district was found. Blank slots are skipped, but Position
    ''' keeps the slot index. If slots 0 and 2 are set, the rows get Position 0 and 2.
    ''' </summary>
    Private Sub LoadFieldList()

        Dim dt As DataTable = _dtFieldData
        Dim newrow As DataRow
        Dim intPos As Integer = 0
        Dim strMnemonic As String = ""

        dt.Clear()
        dt.Columns.Add("Position", Type.GetType("System.Int16"))
        dt.Columns.Add("Mnemonic", Type.GetType("System.String"))
        dt.Columns.Add("Length", Type.GetType("System.Int16"))

        qlstBxFields.Items.Clear()

        If _booDistrictFound Then
            For intCount = 0 To 15
                strMnemonic = ""
                If CurrentDistRecord.AcFieldId(intCount).Trim <> "" Then
                    ' A field id missing from dctMFieldMaster still gets a list entry and a row,
                    ' with an empty mnemonic, so the list item reads "=id".
                    If dctMFieldMaster.ContainsKey(CurrentDistRecord.AcFieldId(intCount).Trim) Then
                        With CType(dctMFieldMaster(CurrentDistRecord.AcFieldId(intCount).Trim), Databases.GLDSYS.M_FIELD_MASTER)
                            strMnemonic = .FieldMnemonic
                        End With
                    End If

                    qlstBxFields.Items.Add(strMnemonic & "=" & CurrentDistRecord.AcFieldId(intCount))
                    newrow = _dtFieldData.NewRow
                    newrow("Position") = intCount
                    newrow("Mnemonic") = strMnemonic
                    newrow("Length") = CurrentDistRecord.AcFieldLen(intCount)
                    _dtFieldData.Rows.Add(newrow)
                End If
            Next
            ' The finished table is shared with UcMFAccountFields1 as its current data.
            UcMFAccountFields1.CurrDataTable = _dtFieldData
        End If
    End Sub
#Region "GridSetup"
    ''' <summary>
    ''' Adds the lookup button column (index 0) and the account column (index 1) to grdMain.
    ''' SetupGridAcct runs in between so the account class is configured before the account column
    ''' is added.
    ''' </summary>
    Private Function FormatMainGrid() As String

        Dim strMessage As String = ""

        With grdMain
            .GridFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, _
                                                  System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            .HeaderFont = New System.Drawing.Font("Courier New", 9, FontStyle.Regular, _
                                                    System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .Columns.Add(_LookupCol)
            .Columns(0).Name = "AcctLookup"
            .Columns(0).HeaderText = ""
            .Columns("AcctLookup").Width = 20
            .Columns("AcctLookup").ReadOnly = False
            .Columns("AcctLookup").Visible = True
            .Columns("AcctLookup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            Call SetupGridAcct()

            .Columns.Add(_AcctCol)
            .Columns(1).Name = "Account"
            If Not _booDistrictFound Then
                .Columns(1).HeaderText = "Account"
            Else
                ' The account header shows the district's account title when a district is loaded,
                ' and the generic "Account" otherwise.
                .Columns(1).HeaderText = CurrentDistRecord.AcctTitle
            End If
            .Columns("Account").Width = 300
            .Columns("Account").Visible = True
            .Columns("Account").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Account").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

        End With
        Return strMessage
    End Function
    ''' <summary>
    ''' Configures grdMain's account class from CurrentDistRecord: field count, per-field length,
    ''' delimiter, fill character and numeric flag. Setup() is called only after every field
    ''' property is set. Field lengths of 2 and 3 add "?????" (five characters) to _strDefaultAcct.
    ''' </summary>
    Private Sub SetupGridAcct()
        With grdMain
            .GlobalAccountClass.ClearAcctInfo()
            .GlobalAccountClass.AllowQuestionMark = True
            .GlobalAccountClass.AllowLookUp = False
            .GlobalAccountClass.AllowDropList = False
            .GlobalAccountClass.FldCount = CurrentDistRecord.AcNoFields
            Dim strDefault As String = ""

            ' The loop runs over the AcNoFields fields. Each field adds one "?" per character to
            ' _strDefaultAcct, the default account that LoadGrid shows.
            For cntFlds = 0 To CurrentDistRecord.AcNoFields - 1
                grdMain.GlobalAccountClass.FldLen(cntFlds) = CurrentDistRecord.AcFieldLen(cntFlds)
                For cntChars = 1 To CurrentDistRecord.AcFieldLen(cntFlds)
                    _strDefaultAcct = _strDefaultAcct & "?"
                Next
                grdMain.GlobalAccountClass.FldDelimiter(cntFlds) = CType(CurrentDistRecord.AcFieldDelim(cntFlds), Char)
                grdMain.GlobalAccountClass.FldDefaultFillChar(cntFlds) = CType("?", Char)
                ' A field type of "A" (any case) marks the field as non-numeric. Every other type
                ' is treated as numeric.
                If UCase(CurrentDistRecord.AcFieldType(cntFlds)) = "A" Then
                    grdMain.GlobalAccountClass.FldNumeric(cntFlds) = False
                Else
                    grdMain.GlobalAccountClass.FldNumeric(cntFlds) = True
                End If
            Next cntFlds

            'set the allow change indicators for all fields

            Dim strPreSet As String = ""

            ' The preset string is all spaces, padded to AcctclassLen characters.
            strPreSet = strPreSet.PadRight(CurrentDistRecord.AcctclassLen, CType(" ", Char))
            grdMain.GlobalAccountClass.FldPresetAllFields = strPreSet

            .GlobalAccountClass.Setup()
            .GlobalGLDSYSDistrict = CurrentDistRecord

            ' Also configures internalAcctControl from the same district record. LoadGrid relies
            ' on that control to format the default account.
            SetUpAccountDataEntry(Me.internalAcctControl, CurrentDistRecord)

        End With

    End Sub
    ''' <summary>
    ''' Clears grdMain and adds ten rows, putting the formatted "?" default account into column 1 of
    ''' each. SetupGridAcct must have run first so that _strDefaultAcct and internalAcctControl
    ''' reflect the district.
    ''' </summary>
    Private Sub LoadGrid()
        grdMain.ClearGrid()
        Dim i As Integer = 0

        For i = 0 To 9
            grdMain.AddRow()
            grdMain.SetCellValue(1, i, internalAcctControl.FormatAcct(_strDefaultAcct))
        Next

    End Sub
    Private Sub txtRange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
      qtxtPayCode1.KeyPress, qtxtPayCode2.KeyPress, qtxtPayCode3.KeyPress, qtxtPayCode4.KeyPress, qtxtPayCode5.KeyPress, _
      qtxtPayCode6.KeyPress, qtxtPayCode7.KeyPress, qtxtPayCode8.KeyPress, _
      qtxtPayCode9.KeyPress, qtxtPayCode10.KeyPress, qtxtPayCode11.KeyPress, qtxtPayCode12.KeyPress, qtxtPayCode13.KeyPress, _
      qtxtPayCode14.KeyPress, qtxtPayCode15.KeyPress, _
      qtxtSSN1.KeyPress, qtxtSSN2.KeyPress, qtxtSSN3.KeyPress, qtxtSSN4.KeyPress, qtxtSSN5.KeyPress, qtxtSSN6.KeyPress, _
      qtxtSSN7.KeyPress, qtxtSSN8.KeyPress, _
      qtxtSSN9.KeyPress, qtxtSSN10.KeyPress, _
      qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress, _
      qtxtBU6.KeyPress, qtxtBU7.KeyPress, qtxtBU8.KeyPress, qtxtBU9.KeyPress, qtxtBU10.KeyPress, _
       qtxtBU11.KeyPress, qtxtBU12.KeyPress, qtxtBU13.KeyPress, qtxtBU14.KeyPress, qtxtBU15.KeyPress, _
      qtxtTargetYear.KeyPress, _
      qtxtPositionFrom.KeyPress, qtxtPositionTo.KeyPress, _
      qtxtSourceYear.KeyPress

        ' Lets only digits and backspace (code 8) through. Setting KeyChar to Chr(0) makes the
        ' text box drop the key.
        If Char.IsDigit(e.KeyChar) = False And Asc(e.KeyChar) <> 8 Then
            e.KeyChar = Chr(0)
        End If

    End Sub
    ''' <summary>
    ''' Allows at most two digits before a single decimal point. Once the text holds ".", only
    ''' digits pass, so a second "." is dropped. Without a ".", a third character is accepted only
    ''' if it is ".": with "12", typing "3" is refused with a message, while "." is accepted.
    ''' Backspace is never filtered.
    ''' </summary>
    Private Sub txtPCT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRetroPct1.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> "." Then
                e.KeyChar = Chr(0)
            End If
            If qtxtRetroPct1.Text.Contains(".") Then
                If Char.IsDigit(e.KeyChar) = False Then
                    e.KeyChar = Chr(0)
                End If
            ElseIf qtxtRetroPct1.Text.Length = 2 And e.KeyChar <> "." Then
                e.KeyChar = Chr(0)
                frmReport.DisplayMsg("Value must be between .01 and 99.99.")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies the same keystroke rules as txtPCT1_KeyPress, but to qtxtRetroPct2's text.
    ''' </summary>
    Private Sub txtPCT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRetroPct2.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> "." Then
                e.KeyChar = Chr(0)
            End If
            If qtxtRetroPct2.Text.Contains(".") Then
                If Char.IsDigit(e.KeyChar) = False Then
                    e.KeyChar = Chr(0)
                End If
            ElseIf qtxtRetroPct2.Text.Length = 2 And e.KeyChar <> "." Then
                e.KeyChar = Chr(0)
                frmReport.DisplayMsg("Value must be between .01 and 99.99.")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Checks that both history dates are set and in order, then asks the server for the file list
    ''' and waits until the reply handling finishes. Each failed check shows a message, focuses the
    ''' offending picker and sends nothing.
    ''' </summary>
    Private Sub qbttnListFiles_Click(sender As Object, e As EventArgs) Handles qbttnListFiles.Click
        If isZeroDate(qdtpFrom.DateOnScreen) Then
            frmReport.DisplayMsg("History From Date is required.")
            qdtpFrom.Focus()
            Exit Sub
        End If
        If isZeroDate(qdtpTo.DateOnScreen) Then
            frmReport.DisplayMsg("History To Date is required.")
            qdtpTo.Focus()
            Exit Sub
        End If

        If qdtpFrom.DateOnScreen > qdtpTo.DateOnScreen Then
            frmReport.DisplayMsg("History From Date may not be greater than the To date.")
            qdtpFrom.Focus()
            Exit Sub
        End If
        ' Rebuilds the empty 7-by-15 file grid before any reply arrives, so ProcessFiles writes
        ' into fresh cells.
        FormatFileGrid()

        _strCallType = "files"

        Dim strInfo As String = ""

        'Determine if we can include the Test Pays in the Range

        Dim strIncludeTestPays As String = " " 'spaces

        ' Character 11 of _usersecPRTSUB set to "1" adds "Y" as the last request character.
        ' Otherwise that character is a space.
        If Mid(_usersecPRTSUB, 11, 1) = "1" Then
            strIncludeTestPays = "Y"
        End If

        'Fill strInfo (mnemonic, start date, end date)
        If _MySocketProxy.ServerDataType = "QDBI" Then
            ' Both layouts come to 20 characters. For the QDBI server type it is mnemonic (2) +
            ' two CCYYMMDD dates (16) + "Y" + test flag. Otherwise it is mnemonic (2) + two MMddyy
            ' dates each followed by two spaces (16) + "Y" + test flag.
            strInfo = qtxtFileMnemonic.Text.ToUpper.PadRight(2, " ") & _
                                    modGlobal.getCCYYMMDDStringFromDate(qdtpFrom.DateOnScreen) & _
                                    modGlobal.getCCYYMMDDStringFromDate(qdtpTo.DateOnScreen) & "Y" & strIncludeTestPays
        Else
            strInfo = qtxtFileMnemonic.Text.ToUpper.PadRight(2, " ") & _
                                    qdtpFrom.DateOnScreen.ToString("MMddyy") & Space(2) &
                                    qdtpTo.DateOnScreen.ToString("MMddyy") & Space(2) & "Y" & strIncludeTestPays
        End If

        With _TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        _HRSocketProxy.TaskInfo = _TaskInformation

        ' Caching is turned off and earlier records are reset before the send, so only this
        ' request's replies reach ProcessFiles.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()

        ' Set before the handlers are attached and the command is sent, so the wait loop below
        ' cannot miss the flag being cleared.
        _IsSearching = True

        ' These handlers are attached on every click. ProcessFiles detaches both on status 03 or
        ' 04, and HandleTimeout detaches both.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        _HRSocketProxy.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo _
                                     (_HRSocketProxy.TaskInfo, "12", "8", "00", "Y", strInfo))

        ' Pumps UI messages until ProcessFiles (status 03 or 04) or HandleTimeout clears
        ' _IsSearching. It then waits on _IsProcessing, which those same paths also clear.
        While _IsSearching = True
            Application.DoEvents()
        End While

        While _IsProcessing = True
            Application.DoEvents()
        End While

    End Sub
    ''' <summary>
    ''' Called once per server reply and switches on MH.strStatus. "01" resets the fill counters,
    ''' "02" writes entries into qgrdFiles, and "03" or "04" detach both handlers and clear the wait
    ''' flags that hold qbttnListFiles_Click.
    ''' </summary>
    Protected Friend Sub ProcessFiles(ByVal sender As Object, ByRef MH As TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Select Case MH.strStatus

            Case "01" 'first response
                _intFilesFound = 0
                _intRowCount = 0
                _intColCount = 0

            Case "02" 'subsequent response, continue processing message

                Dim iCount As Integer
                Dim iPos As Integer = 1

                Dim iRepeatSections As Integer
                If _MySocketProxy.ServerDataType = "QDBI" Then
                    ' Each file entry is a fixed-width slice of strInfo: 10 characters for QDBI, 8
                    ' otherwise. These match the MaxInputLength set in FormatFileGrid.
                    iRepeatSections = 10
                Else
                    iRepeatSections = 8
                End If

                Dim iNumRecsInMessage As Integer = MH.strNum_Recs
                ' The grid holds 7 columns by 15 rows, which is 105 cells, so one message never
                ' places more than that. The row check below stops filling once row 14 is passed,
                ' even across several messages.
                If iNumRecsInMessage > 105 Then
                    iNumRecsInMessage = 105 'do not show more than this amount
                End If
                ' Cells fill across and then down. The column counter and row counter persist
                ' between "02" messages, but iPos restarts at 1 for each message. From zero
                ' counters, entries 1 to 7 fill row 0 and entry 8 goes to column 0 of row 1.
                For iCount = 1 To iNumRecsInMessage
                    If _intRowCount > 14 Then Exit For
                    qgrdFiles.SetCellValue(_intColCount, _intRowCount, Mid(strInfo, iPos, iRepeatSections))
                    iPos = iPos + iRepeatSections
                    _intColCount += 1
                    If _intColCount > 6 Then
                        _intRowCount += 1
                        _intColCount = 0
                    End If
                Next
            Case "03" 'Last message

                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
                RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                _IsProcessing = False
                _IsSearching = False

                Exit Select
            Case "04" 'Error occured on server
                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
                RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                ' The server's error text arrives in strInfo and is shown as is.
                MessageBox.Show(strInfo, "RalviDor")

                _IsProcessing = False
                _IsSearching = False

                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Ends a timed-out request the same way status 03 does: both handlers are detached and both
    ''' flags are cleared, which releases the wait loop in qbttnListFiles_Click. Each RemoveHandler
    ''' is wrapped so a failure on one still lets the other run and the flags still be cleared.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFiles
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
    ''' Recreates qgrdFiles with seven editable text columns and 15 empty rows, the 105 cells that
    ''' ProcessFiles fills. Column input length is set before the columns are added: 10 for QDBI and
    ''' 8 otherwise, matching the entry width in the server replies.
    ''' </summary>
    Private Sub FormatFileGrid()
        With qgrdFiles
            .Columns.Clear()
            .Rows.Clear()
            .ClearGrid()
            If _MySocketProxy.ServerDataType = "QDBI" Then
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

            For i = 0 To 14 'this allows for a total of 15 files
                .AddRow()
            Next i
        End With
    End Sub
#End Region

    ''' <summary>
    ''' On leaving the box, numeric text is rewritten with two decimals and no forced leading zero,
    ''' so "5" becomes "5.00" and ".5" becomes ".50". Text that is not numeric is left as typed.
    ''' </summary>
    Private Sub qtxtRetroPct1_Leave(sender As Object, e As EventArgs) Handles qtxtRetroPct1.Leave

        If IsNumeric(qtxtRetroPct1.Text.Trim) Then
            qtxtRetroPct1.Text = FormatNumber(CDbl(qtxtRetroPct1.Text), 2, vbFalse, vbFalse, vbUseDefault)
        End If

    End Sub

End Class
