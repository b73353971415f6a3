' Fills the credential screen's authorization and renewal code grids and its expanded-description
' and comments lists, and builds matching text blocks of 80-character entries from the same data.
' It also queries the server for employee district data and last-paid dates, and sets up icons,
' toolbar tooltips, the caption, read-only view mode and the status strips. Several methods read
' the credential row selected in qgrdCredentials from table 1 of _CredDataSet. In that row, column
' 12 holds a renewal table, 13 an authorization table, 14 the expanded description text and 15 the
' comments. The server queries share _SearchSocket, _HRSCB and the _IsProcessing flag, and
' description lookups read _CredExpDesc after each getCredExpDesc call.
Imports RalviDor.Declarations
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.OASIS
Imports TELTANORSystem.TELTANORDictionaries
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetRestClients
Imports TELTANORSystem.Databases.PERPAY

Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements IDataForm
    Implements IEmployeeStatusContainer
    ''' <summary>
    ''' Binds both grids to the per-credential tables stored in the selected row. If the row index
    ''' or the cast of column 13 or 12 fails, it falls back to a copy of dtAuth or dtRenewal, so the
    ''' grid still gets a table and edits never reach the template.
    ''' </summary>
    Private Sub DisplayCodes()
        Dim tmpAuth As DataTable
        tmpAuth = New DataTable
        Dim tmpRenewal As DataTable
        tmpRenewal = New DataTable
        Try
            tmpAuth = _CredDataSet.Tables(1).Rows(qgrdCredentials.RowIndex).Item(13)
        Catch ex As Exception
            tmpAuth = dtAuth.Copy
        End Try
        Try
            tmpRenewal = _CredDataSet.Tables(1).Rows(qgrdCredentials.RowIndex).Item(12)
        Catch ex As Exception
            tmpRenewal = dtRenewal.Copy
        End Try
        grdAuthorization.DataSource = tmpAuth
        grdRenewalCodes.DataSource = tmpRenewal
        '-------From Settings
        Try
            ' Guarded because a bound table may have fewer than two columns; on any failure the
            ' grids keep their default widths.
            grdAuthorization.Columns(0).Width = SettingsCRIFormGridColAuthCodeWidth
            grdAuthorization.Columns(1).Width = SettingsCRIFormGridColAuthNameWidth
            grdRenewalCodes.Columns(0).Width = SettingsCRIFormGridColRenCodeWidth
            grdRenewalCodes.Columns(1).Width = SettingsCRIFormGridColRenNameWidth
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds both grids from the _EmpCredData entry at index Sequence, walking its twelve
    ''' authorization and twelve renewal code slots side by side. It always returns an empty string,
    ''' so callers use it only for its effect on the grids.
    ''' </summary>
    Private Function GetDisplayCodes(ByVal Sequence As String) As String
        Dim i As Integer
        Dim CodeSeq As Integer
        Dim exists As Boolean
        Dim tempcodestring As String
        Dim CredCodeDesc As String
        Dim AuthRowIdx As Integer = -1
        Dim RenRowIdx As Integer = -1

        'initalize values
        GetDisplayCodes = ""
        ' Sequence must be numeric; CInt throws on other text, and nothing here catches it.
        CodeSeq = CInt(Sequence)
        grdAuthorization.ClearGrid()
        grdRenewalCodes.ClearGrid()
        Me.grdAuthorization.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True
        ' Blank slots are skipped, so grid rows stay dense: authorization codes in slots 0 and 3
        ' become grid rows 0 and 1. The two grids keep separate row counters because their blank
        ' slots differ.
        For i = 0 To 11
            If _EmpCredData(CodeSeq).EcrdAuthCode(i) <> "" Then
                grdAuthorization.AddRow()
                ' The counter starts at -1, so after the first AddRow it points at row 0, the row
                ' just added.
                AuthRowIdx = AuthRowIdx + 1
                grdAuthorization(0, AuthRowIdx).Value = _EmpCredData(CodeSeq).EcrdAuthCode(i)
                ' exists is reset for every authorization code, so a match for one code never
                ' marks the next one as found.
                exists = False
                'Retrieve Description
                getCredExpDesc(_MySocketProxy, "AU", _EmpCredData(CodeSeq).EcrdAuthCode(i))
                tempcodestring = ""
                CredCodeDesc = ""
                grdAuthorization(1, AuthRowIdx).Value = tempcodestring
                grdAuthorization(1, AuthRowIdx).ToolTipText = CredCodeDesc
                Me.grdAuthorization.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True

                ''Try expanded Desc from Codes
                If tempcodestring <> "" Then
                    exists = True
                    grdAuthorization.Rows(AuthRowIdx).Height = 30 ' increase height to show full name
                Else
                    ' Looks up the code's name in _CredAuthDataTable by Code. If several rows
                    ' match, the last one wins. If the filter or the lookup throws, the exception
                    ' is swallowed and exists stays False.
                    Try
                        Dim strFilter As String

                        strFilter = "Code = '" & _EmpCredData(CodeSeq).EcrdAuthCode(i) & "'"

                        Dim dv = New DataView(_CredAuthDataTable, strFilter, "", DataViewRowState.CurrentRows)
                        For Each row As DataRow In dv.ToTable.Rows
                            tempcodestring = row("Name").ToString
                            grdAuthorization(1, AuthRowIdx).Value = tempcodestring
                            exists = True
                        Next
                    Catch ex As Exception
                    End Try
                End If

                ' Codes with no matching name row show a placeholder instead of an empty cell.
                If exists = False Then
                    grdAuthorization(1, AuthRowIdx).Value = "Not on File"
                End If
            End If

            ' Renewal codes are handled independently of the authorization code in the same slot,
            ' so either grid can get a row without the other.
            If _EmpCredData(CodeSeq).EcrdRenewCode(i) <> "" Then
                grdRenewalCodes.AddRow()
                RenRowIdx = RenRowIdx + 1
                grdRenewalCodes(0, RenRowIdx).Value = _EmpCredData(CodeSeq).EcrdRenewCode(i)
                'Change to From DV
                If _EmpCredData(CodeSeq).EcrdRenewCode(i) <> "" Then
                    getCredExpDesc(_MySocketProxy, "RE", _EmpCredData(CodeSeq).EcrdRenewCode(i))
                    tempcodestring = ""
                    CredCodeDesc = ""
                    grdRenewalCodes(1, RenRowIdx).Value = tempcodestring
                    grdRenewalCodes(1, RenRowIdx).ToolTipText = CredCodeDesc
                    Me.grdRenewalCodes.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    If tempcodestring <> "" Then
                        exists = True
                        grdRenewalCodes.Rows(RenRowIdx).Height = 30 'increase height to show full name
                    Else
                        Try
                            Dim strFilter As String
                            strFilter = "Code = '" & _EmpCredData(CodeSeq).EcrdRenewCode(i) & "'"
                            ' Same name lookup as for authorization codes, but against
                            ' _CredRenewalDataTable.
                            Dim dv = New DataView(_CredRenewalDataTable, strFilter, "", DataViewRowState.CurrentRows)
                            For Each row As DataRow In dv.ToTable.Rows
                                tempcodestring = row("Name").ToString
                                grdRenewalCodes(1, RenRowIdx).Value = tempcodestring
                                exists = True
                            Next
                        Catch ex As Exception

                        End Try


                    End If
                End If
                ' Whether a renewal name was found is judged from the cell text, not from exists.
                ' The cell was set to empty above and is only overwritten when a name row matched.
                If grdRenewalCodes(1, RenRowIdx).Value.ToString = "" Then
                    grdRenewalCodes(1, RenRowIdx).Value = "Not on File"
                End If


            End If
        Next

        '-------From Settings
        grdAuthorization.Columns(0).Width = SettingsCRIFormGridColAuthCodeWidth
        ' These widths are set again after the rows are added; unlike in DisplayCodes they are not
        ' guarded, so a grid with fewer than two columns throws here.
        grdAuthorization.Columns(1).Width = SettingsCRIFormGridColAuthNameWidth
        grdRenewalCodes.Columns(0).Width = SettingsCRIFormGridColRenCodeWidth
        grdRenewalCodes.Columns(1).Width = SettingsCRIFormGridColRenNameWidth

        GetDisplayCodes = ""

    End Function
    ''' <summary>
    ''' Splits the column 14 text of the selected credential into pieces of size 80 and shows each
    ''' piece as one list line with trailing spaces trimmed. It always returns an empty string.
    ''' </summary>
    Private Function DisplayExtendedDesc() As String
        Dim CredExpDesc() As String
        Dim i As Integer
        CredExpDesc = SplitStringIntoFixedSizeStringArray(_CredDataSet.Tables(1).Rows(qgrdCredentials.RowIndex).Item(14).ToString, 80)
        lstExpDesc.Items.Clear()
        For i = 0 To CredExpDesc.Length - 1
            lstExpDesc.Items.Add(RTrim(CredExpDesc(i).ToString))
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Builds one string of 80-character entries in three sections: Subjects, Authorization Codes
    ''' and Renewal Codes. Each section heading is written once, and only when the first description
    ''' line for that section appears. Only the subject section is also added to lstExpDesc; the
    ''' code sections go only into the returned string.
    ''' </summary>
    Private Function LoadExtendedDesc(row As DataRow) As String
        Dim i As Integer
        Dim SubjCount As Integer
        Dim FoundSubjects As Boolean
        Dim AuthRow As DataRow
        Dim RenRow As DataRow
        Dim tempstring As String
        Dim TempAuth As DataTable
        Dim TempRen As DataTable
        With lstExpDesc
            'Initial values
            tempstring = ""
            .Items.Clear()
            FoundSubjects = False
            ' The loops stop at GetUpperBound(0) - 1, so the last array element is not read. An
            ' array with upper bound 0 adds nothing; one with upper bound 3 yields elements 0, 1
            ' and 2.
            If _EmpCredSubject.GetUpperBound(0) > 0 Then
                For SubjCount = 0 To _EmpCredSubject.GetUpperBound(0) - 1
                    getCredExpDesc(_MySocketProxy, "SU", _EmpCredSubject(SubjCount).EcrsSubjCode)
                    For i = 0 To _CredExpDesc.GetUpperBound(0) - 1
                        If FoundSubjects = False Then
                            ' Each entry is passed to GetFixedLengthString with length 80 and a
                            ' space fill, so the returned string is a run of fixed-size entries.
                            tempstring = tempstring & GetFixedLengthString("Subjects", 80, " "c, True)
                            .Items.Add("Subjects")
                            FoundSubjects = True
                        End If
                        If i = 0 Then
                            ' The first description line of a subject is prefixed with its code
                            ' padded to 6 plus a space, so "AB" becomes "AB" followed by five
                            ' spaces. Later lines use seven spaces, so they line up under the
                            ' text.
                            tempstring = tempstring & GetFixedLengthString(_EmpCredSubject(SubjCount).EcrsSubjCode.ToString.PadRight(6) & " " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                            .Items.Add(_EmpCredSubject(SubjCount).EcrsSubjCode.ToString.PadRight(6) & " " & _CredExpDesc(i).CdedDesc)
                        Else
                            tempstring = tempstring & GetFixedLengthString("       " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                            .Items.Add("       " & _CredExpDesc(i).CdedDesc)
                        End If
                    Next i
                Next SubjCount
            End If

            FoundSubjects = False
        End With
        'Find Authorizations

        TempAuth = New DataTable
        TempRen = New DataTable
        Try
            ' The cast of column 13 to DataTable throws for a missing or non-table value, and the
            ' Catch skips the whole authorization section. FoundSubjects is reset so this section
            ' writes its own heading.
            TempAuth = row.Item(13)
            FoundSubjects = False
            For Each AuthRow In TempAuth.Rows
                getCredExpDesc(_MySocketProxy, "AU", (AuthRow("Code").ToString))
                ' Same line layout as subjects: the code, padded to 6, plus a space on the first
                ' description line, and seven spaces on each later line.
                For i = 0 To _CredExpDesc.GetUpperBound(0) - 1
                    If FoundSubjects = False Then
                        tempstring = tempstring & GetFixedLengthString("Authorization Codes", 80, " "c, True)
                        FoundSubjects = True
                    End If
                    If i = 0 Then
                        tempstring = tempstring & GetFixedLengthString(AuthRow("Code").ToString.PadRight(6) & " " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                    Else
                        tempstring = tempstring & GetFixedLengthString("       " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                    End If
                Next i
            Next

        Catch ex As Exception

        End Try

        Try
            ' The renewal table is in column 12; FoundSubjects is reset so its heading is written.
            TempRen = row.Item(12)
            FoundSubjects = False
            For Each RenRow In TempRen.Rows
                getCredExpDesc(_MySocketProxy, "RE", (RenRow("Code").ToString))
                For i = 0 To _CredExpDesc.GetUpperBound(0) - 1
                    If FoundSubjects = False Then
                        tempstring = tempstring & GetFixedLengthString("Renewal Codes", 80, " "c, True)
                        FoundSubjects = True
                    End If
                    If i = 0 Then
                        tempstring = tempstring & GetFixedLengthString(RenRow("Code").ToString.PadRight(6) & " " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                    Else
                        tempstring = tempstring & GetFixedLengthString("       " & _CredExpDesc(i).CdedDesc, 80, " "c, True)
                    End If
                Next i
            Next
        Catch ex As Exception
            ' When column 12 cannot be read as a table, the result simply has no renewal section;
            ' the copy assigned here is not read afterwards.
            TempRen = dtRenewal.Copy
        End Try

        ' The string is returned without being shown; the caller decides where it goes.
        LoadExtendedDesc = tempstring
    End Function
    ''' <summary>
    ''' Shows the column 15 comments of the selected credential in lstComments in pieces of size 80.
    ''' It also clears lstExpDesc, so the expanded description list is empty afterwards.
    ''' </summary>
    Private Function DisplayComments() As String
        Dim Comments() As String
        Dim i As Integer
        lstComments.Items.Clear()
        Comments = SplitStringIntoFixedSizeStringArray(_CredDataSet.Tables(1).Rows(qgrdCredentials.RowIndex).Item(15).ToString, 80)
        lstExpDesc.Items.Clear()
        For i = 0 To Comments.Length - 1
            lstComments.Items.Add(RTrim(Comments(i).ToString))
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Loads the comments for credential Sequence through getEmpCredComment and lists them,
    ''' returning the same lines as one string of 80-character entries. It returns early with a
    ''' notice when comments are not allowed, or with an empty string when no credentials were
    ''' found.
    ''' </summary>
    Private Function GetDisplayComments(ByVal Sequence As String) As String
        Dim tempstring As String
        Dim Count As Integer
        Dim tempdate As Date
        'Set Last Date to min Value to start
        _LastCommentDate = Date.MinValue
        tempdate = Date.MinValue
        lstComments.Items.Clear()
        Dim tempComment As Date
        If Not _CRINSP.CommentsAllowed Then
            lstComments.Items.Add("You are not allowed to see comments")
            tempstring = "You are not allowed to see comments"
            tempstring = tempstring
            Return tempstring
        End If
        If Not _CredentialsFound Then
            GetDisplayComments = ""
            Exit Function
        End If
        tempstring = ""
        getEmpCredComment(_MySocketProxy, Sequence)

        ' Like the description loops, this reads only up to GetUpperBound(0) - 1 and adds nothing
        ' when the upper bound is 0.
        If _EmpCredComment.GetUpperBound(0) > 0 Then
            For Count = 0 To _EmpCredComment.GetUpperBound(0) - 1
                ' Timestamps are compared with their time of day, but only the date part is shown.
                ' Comments at 09:00, 09:00 and 10:00 on one day show the date, then an indented
                ' line, then the date again.
                If tempdate <> _EmpCredComment(Count).EcrcDate Then
                    ' Keeps the latest timestamp seen. Only rows that start a new timestamp group
                    ' are checked, which is enough because the rows in a group share the same
                    ' timestamp.
                    If _LastCommentDate < _EmpCredComment(Count).EcrcDate Then _LastCommentDate = _EmpCredComment(Count).EcrcDate
                    tempComment = _EmpCredComment(Count).EcrcDate.Date
                    lstComments.Items.Add(tempComment & " " & _EmpCredComment(Count).EcrcComment)
                    tempstring = tempstring & GetFixedLengthString(tempComment & " " & _EmpCredComment(Count).EcrcComment, 80, " "c, True)
                    tempdate = _EmpCredComment(Count).EcrcDate
                Else
                    ' A comment with the same timestamp as the one before it is indented with
                    ' eleven spaces instead of repeating the date.
                    lstComments.Items.Add("           " & _EmpCredComment(Count).EcrcComment)
                    tempstring = tempstring & GetFixedLengthString("           " & _EmpCredComment(Count).EcrcComment, 80, " "c, True)
                End If
            Next
        End If
        Return tempstring
    End Function
    ''' <summary>
    ''' Clears lstDistricts, writes only the column header line and then sends a query for currssn
    ''' to the HRE/HRPXMN task. It returns Nothing; any district lines must come from the reply
    ''' handling.
    ''' </summary>
    Protected Friend Function GetAllDist(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim tempstring As String
        tempstring = Nothing
        Dim tempssn As String

        lstDistricts.Items.Clear()
        lstDistricts.Items.Add("DI  Name                                Hire        Type         Last Paid   Term Date   Term Reason ")

        'set local variables to original Master Employee data

        tempssn = currssn

        'Turn Callback caching off
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        'Clear the records counter (note only one employee record is expected)
        _HRSCB.ResetRecords()

        'Register the callback routine for this thread
        DisplayStatus("Registering Callback Delegate..")
        ' The reply and timeout handlers are attached before the command is sent, so an early
        ' reply is not missed.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Send the Command
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        '### 00 - Level
        '### N - UPDATE FLAG
        Dim tmpCommand As ServerCommandInfo =
           New ServerCommandInfo(
          _SearchSocket.TaskInfo,
          "11",
          "31",
          "00",
          "N",
          tempssn)
        ' The flag is set before SendCommand so that a fast reply clearing it is not overwritten
        ' afterwards and the wait below does not hang.
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = tmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayStatus("Query sent waiting for server..")
        ' DoEvents keeps the form responsive and lets queued events run during the wait. The loop
        ' ends only when something else sets _IsProcessing to False; there is no time limit here.
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        GetAllDist = tempstring
    End Function
    ''' <summary>
    ''' Scans all employee type records for one matching both district and code and returns its
    ''' abbreviated name. When nothing matches it returns "**NOF** " with a trailing space, for
    ''' example for a type code that is unknown in that district.
    ''' </summary>
    Private Function GetEmpType(getdist As String, currtype As String) As String
        Dim EmpTypeRec As M_EMP_TYPE
        EmpTypeRec = New M_EMP_TYPE
        For Each EmpTypeRec In _EmpTypeDictionary.Values
            If EmpTypeRec.Dist = getdist Then
                If EmpTypeRec.Code = currtype Then
                    GetEmpType = EmpTypeRec.NameAbbr()
                    Exit Function
                End If
            End If
        Next
        GetEmpType = "**NOF** "
        Exit Function
    End Function
    ''' <summary>
    ''' Same scan as GetEmpType, over termination codes: the first record matching both district and
    ''' reason gives its abbreviated name, otherwise "**NOF** ".
    ''' </summary>
    Private Function GetTermReason(getdist As String, currtermreason As String) As String
        Dim TermCodeRec As M_TERM_CODE
        TermCodeRec = New M_TERM_CODE
        For Each TermCodeRec In _TerminationCodesDictionary.Values
            If TermCodeRec.Dist = getdist Then
                If TermCodeRec.Code = currtermreason Then
                    GetTermReason = TermCodeRec.NameAbbr()
                    Exit Function
                End If
            End If
        Next
        GetTermReason = "**NOF** "
        Exit Function
    End Function

    Private Function GetLastPaidDate(ByRef SearchSocket As TELTANORSocketProxy, currdist As String) As Date
        Dim tmploc As String
        ' The query key is the district, then "0", then the SSN, so district "12" gives "120"
        ' followed by the nine SSN digits.
        tmploc = currdist & "0" & _CurrentEmployee.SSN
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        'Register the callback routine for this thread
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Send the Command
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket
        ' Same send-and-wait sequence as GetAllDist, but to the HRPPMN task with command codes
        ' 04/30.
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        '### 30 - Perform Query
        '### 00 - Level
        '### N - UPDATE FLAG
        Dim tmpCommand As ServerCommandInfo =
                New ServerCommandInfo(
                    _SearchSocket.TaskInfo,
                    "04",
                    "30",
                    "00",
                    "N",
                    tmploc)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = tmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayStatus("Query sent waiting for server..")
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' Reads _MPayrollMaster after the wait; this method never writes that field itself, so the
        ' value is whatever the reply handling left there.
        GetLastPaidDate = _MPayrollMaster.PpmLastCheckDate
    End Function
    Private Sub PrintForm()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub
    ''' <summary>
    ''' Status text shown between the steps of each server query.
    ''' </summary>
    Private Sub DisplayStatus(ByVal msg As String)
        tslStatus.Text = msg
    End Sub
    Private Sub SetupMenuIcons()

        '******************************************************
        'Sets the Icons for the Menu Items
        'Required Parameters:
        '   NONE
        'Optional Parameters:
        '   NONE
        '******************************************************
        'Set the form icon
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        'Set the up the Print Menu Item
        With Me.tsmPrint
            .ToolTipText = "Print this Form"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        End With
        'Set the up the Close Menu Item
        With Me.tsmClose
            .ToolTipText = "Close this Form"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        End With

    End Sub
    ''' <summary>
    ''' Sets only tooltips and images. The shortcut keys named in the tooltips (F3, F5, F6, F11,
    ''' F12) are not bound here.
    ''' </summary>
    Private Sub SetupToolbar()
        '******************************************************
        'Sets the Icons for the Toolbar
        'Required Parameters:
        '   None
        'Optional Parameters:
        '   None
        '******************************************************
        'Set up the search button
        With Me.tsbSearch
            .ToolTipText = "Search [F3]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoBINOCULR24").ToBitmap()
        End With
        'Set up the close button
        With Me.tsbClose
            .ToolTipText = "Close [F12]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        End With
        'Set up the Expanded Description button
        With Me.tsbViewExpDesc
            .ToolTipText = "View Expanded Description"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoSEARCH224").ToBitmap()
        End With
        'Set up the Print Button
        With Me.tsbPrintForm
            .ToolTipText = "Print this Form [F11]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        End With
        'Set up tsbFirst
        With Me.tsbFirst
            .ToolTipText = "First employee [Shift + F5]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoSTART24").ToBitmap()
        End With
        'Set up tsbNext
        With Me.tsbNext
            .ToolTipText = "Next employee [F6]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoNEXT24").ToBitmap()
        End With
        'Set up tsbPrevious
        With Me.tsbPrevious
            .ToolTipText = "Previous employee [F5]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoPREVIOUS24").ToBitmap()
        End With
        'Set up tsbLast
        With Me.tsbLast
            .ToolTipText = "Last employee [Shift + F6]"
            .Image = TELTANORGlobal.GetTELTANORIcon("icoLAST24").ToBitmap()
        End With
        'Set up other employees icon
        With Me.tsddOtherEmps
            .Image = TELTANORGlobal.GetTELTANORIcon("icoQSSSSS24").ToBitmap()
        End With
    End Sub
    ''' <summary>
    ''' Builds the caption from the current employee's district and, when _DistrictDictionary knows
    ''' it, the district name, for example "05 - North". A minimized form gets the shorter "Header
    ''' for employee name" text instead. An employee with no district gets an "Add New Employee"
    ''' caption built from the user's district UserDiNo. When _CurrentEmployee is Nothing, the
    ''' caption is left unchanged.
    ''' </summary>
    Private Sub UpdateFormCaption()

        '******************************************************
        'Sets up the form caption bar
        'Required Parameters:
        '   None
        'Optional Parameters:
        '   None
        '******************************************************
        'Default district record if there is an issue
        Dim CreditLimitDistrictRec As DISTRICT
        ' A blank record stands in when the dictionary lookup misses; its Name is then checked,
        ' and the caption shows only the district number when Name is Nothing.
        CreditLimitDistrictRec = New DISTRICT
        'Default district number
        Dim DefaultDistrict As String
        DefaultDistrict = UserDiNo
        'Employee's Full Name
        Dim tempString As String
        tempString = Employee.getDisplayedName(_CurrentEmployee)
        'Does the user have credentials for the district or for the employee?
        If _CurrentEmployee IsNot Nothing Then
            If _CurrentEmployee.District IsNot Nothing Then
                If _DistrictDictionary.ContainsKey(_CurrentEmployee.District) Then
                    CreditLimitDistrictRec = _DistrictDictionary(_CurrentEmployee.District)
                End If
                DefaultDistrict = _CurrentEmployee.District
                If CreditLimitDistrictRec.Name IsNot Nothing Then DefaultDistrict = DefaultDistrict & " - " & CreditLimitDistrictRec.Name
                If Me.WindowState <> FormWindowState.Minimized Then
                    SetupFormCaption(Me, Header, DefaultDistrict, "TELTANOR/OASIS")
                Else
                    Me.Text = Header & " for " & tempString
                End If
            Else
                If _DistrictDictionary.ContainsKey(DefaultDistrict) Then
                    CreditLimitDistrictRec = _DistrictDictionary(DefaultDistrict)
                End If
                If CreditLimitDistrictRec.Name IsNot Nothing Then DefaultDistrict = DefaultDistrict & " - " & CreditLimitDistrictRec.Name
                SetupFormCaption(Me, "Add New Employee", DefaultDistrict, "TELTANOR/OASIS")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only ViewMode changes anything; any other mode leaves the controls as they are. Only direct
    ''' children of grp1 are visited, and because exact types are compared, subclasses of these
    ''' controls are not matched.
    ''' </summary>
    Private Sub SetFormMode(ByVal formMode As DATA_FORM_MODE)
        'Sets the form to show rather it is in Edit, Delete.
        Select Case formMode
            Case DATA_FORM_MODE.ViewMode
                For Each ctlControl As Control In Me.grp1.Controls
                    If ctlControl.GetType Is GetType(TELTANORAccountClass) Then
                        DirectCast(ctlControl, TELTANORAccountClass).Editable = False
                    ElseIf ctlControl.GetType Is GetType(TELTANORCheckBox) Then
                        DirectCast(ctlControl, TELTANORCheckBox).Editable = False
                    ElseIf ctlControl.GetType Is GetType(TELTANORComboBox) Then
                        DirectCast(ctlControl, TELTANORComboBox).Editable = False
                    ElseIf ctlControl.GetType Is GetType(TELTANORDateTimePicker) Then
                        DirectCast(ctlControl, TELTANORDateTimePicker).Editable = False
                    ElseIf ctlControl.GetType Is GetType(TELTANORTextBox) Then
                        DirectCast(ctlControl, TELTANORTextBox).Editable = False
                    ElseIf ctlControl.GetType Is GetType(CheckBox) Then
                        ' Plain check boxes have no Editable property, so they are disabled
                        ' instead; masked text boxes are made read-only.
                        ctlControl.Enabled = False
                    ElseIf ctlControl.GetType Is GetType(MaskedTextBox) Then
                        DirectCast(ctlControl, MaskedTextBox).ReadOnly = True
                    End If
                Next
        End Select
    End Sub
    Private Sub setUpStatusStrips()
        '****************************************
        'Sets the 3 status strip for the form.
        '****************************************
        'Create the new object
        _SSManager = New TELTANORStatusStripManager(Me)
        ' The manager builds the strips. tslEmployee is then pointed at its MessagePanel, so later
        ' writes to tslEmployee go to that panel.
        _SSManager.SetUpStatusStrips(True, True, True, False, True, True, True, True, True, TELTANORStatusStripMode.FunctionMode, Me.Mode)
        Me.tslEmployee = _SSManager.MessagePanel
    End Sub
End Class
