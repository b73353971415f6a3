' Fetches credential records from a remote HR server through a socket proxy, and handles the
' form's resize, toolbar and close events. getCredentials and getMCredMasters hook
' ProcessDatabaseReturn and HandleTimeout onto the shared _HRSCB callback object, send one
' command, then spin on Application.DoEvents until _IsProcessing turns False.
' ProcessDatabaseReturn routes each server reply by command, option and status code. Depending on
' the route, it fills form fields such as _DCredentialsArray and _MCredMasterArray or adds lines
' to lstDistricts. A terminal status or a timeout unhooks both handlers and clears _IsProcessing,
' which is what releases the waiting caller.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GlobalFunctions
Imports TELTANORSystem.Constants
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.Constants.Databases
Imports TELTANORSystem.GlobalFunctions.TELTANORDates

Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements IDataForm, IEmployeeStatusContainer

#Region " CLASS LEVEL VARIABLES "

#End Region

#Region "My Functions"
    ''' <summary>
    ''' Sends command 04/11 and blocks until the reply stream ends or times out. The decoded records
    ''' are left in _DCredentialsArray by ProcessDatabaseReturn, so callers read that field after
    ''' this returns.
    ''' </summary>
    Protected Friend Function getCredentials(ByRef SearchSocket As TELTANORSocketProxy) As String()
        Dim ReturnStr() As String = Nothing
        ' Caching is turned off and earlier records are reset so that a previous query's data
        ' cannot be mixed into this reply.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        Dim datatext As String = ""
        DisplayStatus("Registering Callback Delegate..")
        ' The handlers are hooked before the command is sent, so the first reply packet cannot
        ' arrive with nobody listening. ProcessDatabaseReturn or HandleTimeout unhooks them once
        ' the reply stream ends.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayStatus("Sending query to server..")
        ' The socket is kept in a field so that the shared callback path works on the same proxy
        ' that carried the request.
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        ' The command "04" and option "11" here must match the Case "04" / Case "11" branch in
        ' ProcessDatabaseReturn, which is the branch that fills _DCredentialsArray.
        Dim CommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "11", "00", "N", datatext)

        ' The flag is raised before SendCommand. If it were set afterwards, a reply that finished
        ' quickly and cleared it could be overwritten, and the wait loop below would never end.
        _IsProcessing = True
        _SearchSocket.CommandInfo = CommandInfo
        _SearchSocket.SendCommand(_SearchSocket.TaskInfo, _SearchSocket.CommandInfo)
        DisplayStatus("Query sent waiting for server..")

        ' This busy wait only ends when a handler sets _IsProcessing to False on status 03, 04,
        ' any unknown status, or a timeout. DoEvents keeps the form responsive, so other UI events
        ' such as clicks can run while the query is in progress.
        Do While _IsProcessing
            Application.DoEvents()
        Loop

        ' Passing Nothing clears the "waiting for server" message once the wait ends.
        DisplayStatus(Nothing)


        Return ReturnStr
    End Function
    ''' <summary>
    ''' Works the same way as getCredentials, but sends option "12". ProcessDatabaseReturn therefore
    ''' collects M_CRED_MASTERS records into _MCredMasterArray, and callers read them from that
    ''' field.
    ''' </summary>
    Protected Friend Function getMCredMasters(ByRef SearchSocket As TELTANORSocketProxy) As String()
        Dim ReturnStr() As String = Nothing
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        Dim datatext As String = ""
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        ' Option "12" routes the reply to the Case "12" branch of ProcessDatabaseReturn.
        Dim CommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "12", "00", "N", datatext)

        _IsProcessing = True
        _SearchSocket.CommandInfo = CommandInfo
        _SearchSocket.SendCommand(_SearchSocket.TaskInfo, _SearchSocket.CommandInfo)
        DisplayStatus("Query sent waiting for server..")

        Do While _IsProcessing
            Application.DoEvents()
        Loop

        DisplayStatus(Nothing)

        Return ReturnStr
    End Function
    ''' <summary>
    ''' Runs when the server does not answer in time. It unhooks both handlers and clears
    ''' _IsProcessing so that the DoEvents loop in the caller exits.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        ' Each RemoveHandler has its own Try, so a failure removing the first handler still lets
        ' the second one be removed.
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        ' Without this line the calling wait loop would spin forever after a timeout.
        _IsProcessing = False
        DisplayStatus("Server timed out")
        Try
            ' The progress display is closed unless Employee.SuppressProgressForEmpData says
            ' progress for employee data is being suppressed.
            If Employee.SuppressProgressForEmpData = False Then CloseProgress()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Callback for every reply packet. It dispatches on MH.strCmd, then MH.strOption, then
    ''' MH.strStatus. Status 01 starts a result set and resets its target field; 02 carries NumRecs
    ''' fixed-width records in strInfo; 03 ends normally; 04 ends with a server error. Every status
    ''' other than 01 and 02 unhooks the handlers and clears _IsProcessing.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET,
                ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' The header's record size is used as-is only by the 11/31 branch. The 04 branches replace
        ' it with the size of their own record type for the current ServerDataType.
        Dim RecSize As Integer = CType(MH.strRec_Size, Integer)
        Dim NumRecs As Integer = CType(MH.strNum_Recs, Integer)
        Dim strCommand As String = ""
        Dim strOption As String = MH.strCmd
        ' A command or option not matched below falls through silently. In that case the handlers
        ' stay hooked and _IsProcessing keeps its value.
        Select Case strOption
            Case "04"
                strCommand = MH.strOption
                Select Case strCommand
                    ' This and the "13" and "30" branches hold a single record, not an array. Each
                    ' 02 packet parses only the first RecSize characters, overwriting the field,
                    ' so the last packet received is the one that remains.
                    Case "01"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _CurrentPerPay = Nothing
                            Case "02" ' success read rec
                                RecSize = PER_PAY.GetSize(_MySocketProxy.ServerDataType)
                                _CurrentPerPay = _CurrentPerPay.FromString(Mid(strInfo, 1, RecSize), _MySocketProxy.ServerDataType)
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "11"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                ' The array is seeded with one element (upper bound 0). The batch
                                ' code below writes from the current upper bound, so the first
                                ' batch starts at index 0.
                                _DCredentialsArray = New M_CREDENTIAL(0) {}
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                ' Worked example: after seeding, the upper bound is 0. A batch of
                                ' 3 resizes it to 3 and fills indices 0 to 2. A next batch of 2
                                ' starts at 3, resizes to 5 and fills 3 to 4. The last slot is
                                ' always left as a default value.
                                intArStart = _DCredentialsArray.GetUpperBound(0)
                                RecSize = M_CREDENTIAL.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _DCredentialsArray(intArStart + NumRecs)
                                    ' Mid is 1-based, so the first record starts at character 1.
                                    ' With RecSize 100, records are read from characters 1, 101
                                    ' and 201.
                                    intSource = 1
                                    For intCount = 0 To NumRecs - 1
                                        ' FromString is called on the slot's current value and the
                                        ' decoded record replaces it.
                                        _DCredentialsArray(intCount + intArStart) =
                                            _DCredentialsArray(intCount + intArStart).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                            ' Both normal and error endings release the waiting caller in the same
                            ' way. Whatever records were received stay in the array.
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "12"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _MCredMasterArray = New M_CRED_MASTERS(0) {}
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                intArStart = _MCredMasterArray.GetUpperBound(0)
                                RecSize = M_CRED_MASTERS.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _MCredMasterArray(intArStart + NumRecs)
                                    intSource = 1
                                    For intCount = 0 To NumRecs - 1
                                        _MCredMasterArray(intCount + intArStart) =
                                            _MCredMasterArray(intCount + intArStart).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "13"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _EmpCredMain = Nothing
                            Case "02" ' success read rec
                                RecSize = D_EMP_CRED_MAIN.GetSize(_MySocketProxy.ServerDataType)
                                _EmpCredMain = _EmpCredMain.FromString(Mid(strInfo, 1, RecSize), _MySocketProxy.ServerDataType)
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                ' _CredentialsFound is set only when the single main record's
                                ' stream ends normally.
                                _CredentialsFound = True
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                ' The server's error text decides the message: text containing
                                ' "assign" means the employee was not found; any other text means
                                ' the employee has no credentials.
                                _CredentialsFound = False
                                If strInfo.Contains("assign") Then
                                    DisplayStatus("The entered employee was not found.")
                                Else
                                    DisplayStatus("No credentials found.")
                                End If
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "14"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                ' The found flag is reset at the start of the stream and set again
                                ' by any 02 packet, even one whose NumRecs is 0.
                                _EmpCredData = New D_EMP_CRED(0) {}
                                _CredentialsFound = False
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                intArStart = _EmpCredData.GetUpperBound(0)
                                RecSize = D_EMP_CRED.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _EmpCredData(intArStart + NumRecs)
                                    intSource = 1
                                    ' This loop counts from 1 and subtracts 1 when indexing, so it
                                    ' fills the same slots as the 0-based loops in the other
                                    ' branches.
                                    For intCount = 1 To NumRecs
                                        _EmpCredData(intCount + intArStart - 1) =
                                            _EmpCredData(intCount + intArStart - 1).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                                _CredentialsFound = True
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "15"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _EmpCredSubject = New D_EMP_CRED_SUBJ(0) {}
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                intArStart = _EmpCredSubject.GetUpperBound(0)
                                RecSize = D_EMP_CRED_SUBJ.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _EmpCredSubject(intArStart + NumRecs)
                                    intSource = 1
                                    For intCount = 0 To NumRecs - 1
                                        _EmpCredSubject(intCount + intArStart) =
                                            _EmpCredSubject(intCount + intArStart).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "16"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _EmpCredComment = New D_EMP_CRED_COM(0) {}
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                intArStart = _EmpCredComment.GetUpperBound(0)
                                RecSize = D_EMP_CRED_COM.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _EmpCredComment(intArStart + NumRecs)
                                    intSource = 1
                                    For intCount = 0 To NumRecs - 1
                                        _EmpCredComment(intCount + intArStart) =
                                            _EmpCredComment(intCount + intArStart).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "17"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                _CredExpDesc = New D_CRED_EXP_DESC(0) {}
                            Case "02" ' success read rec
                                Dim intArStart, intSource As Integer
                                intArStart = _CredExpDesc.GetUpperBound(0)
                                RecSize = D_CRED_EXP_DESC.GetSize(_MySocketProxy.ServerDataType)
                                If NumRecs > 0 Then ' Redim preserve the array
                                    ReDim Preserve _CredExpDesc(intArStart + NumRecs)
                                    intSource = 1
                                    For intCount = 0 To NumRecs - 1
                                        _CredExpDesc(intCount + intArStart) = _CredExpDesc(intCount + intArStart).
                                            FromString(Mid(strInfo, intSource, RecSize), _MySocketProxy.ServerDataType)
                                        intSource = intSource + RecSize
                                    Next intCount
                                End If
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case "30"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                                ' The payroll master is cleared at stream start, so a stream with
                                ' no 02 packet leaves it as Nothing.
                                _MPayrollMaster = Nothing
                            Case "02" ' success read rec
                                RecSize = M_PAYROLL_MASTER.GetSize(_MySocketProxy.ServerDataType)
                                _MPayrollMaster = _MPayrollMaster.FromString(Mid(strInfo, 1, RecSize), _MySocketProxy.ServerDataType)
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                End Select 'strcommand
            Case "11"
                strCommand = MH.strOption
                Select Case strCommand
                    ' Option "31" under command "11" builds display lines rather than records.
                    ' Each packet holds NumRecs fixed-width records of the header's RecSize.
                    Case "31"
                        Select Case MH.strStatus
                            Case "01" ' success begin reading recs
                                _IsProcessing = True
                            Case "02" ' success read rec
                                Dim start As Integer = 0
                                For intCount = 0 To NumRecs - 1
                                    ' Field layout per record (1-based within the record): 3 chars
                                    ' at 1, 35 at 4, 10 at 39, 2 at 49 and 8 at 51 joined by "-",
                                    ' then 10 at 59 and 10 at 69.
                                    Dim Line As String = Mid$(strInfo, start + 1, 3) + " " +
                                        Mid$(strInfo, start + 4, 35) + " " +
                                        Mid$(strInfo, start + 39, 10) + "  " +
                                        Mid$(strInfo, start + 49, 2) + "-" +
                                        Mid$(strInfo, start + 51, 8) + "  " +
                                        Mid$(strInfo, start + 59, 10) + "  " +
                                        Mid$(strInfo, start + 69, 10) + "  "
                                    ' The optional pair at positions 79 (2 chars) and 81 (8 chars)
                                    ' is appended only when the 2-character part is not blank.
                                    If Mid$(strInfo, start + 79, 2).Trim <> "" Then
                                        Line = Line + Mid$(strInfo, start + 79, 2) + "-" + Mid$(strInfo, start + 81, 8)
                                    End If
                                    lstDistricts.Items.Add(Line)
                                    ' start advances by the header's record size. With RecSize 88,
                                    ' the second record's first field is read from character 89.
                                    start += RecSize
                                Next
                            Case "03" ' end of records normal
                                DisplayStatus("")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case "04" ' end of records with error on server
                                ' In this branch the server's error text itself is shown in the
                                ' status bar, unlike the 04 branches, which clear it.
                                DisplayStatus(strInfo)
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                DisplayStatus("Unknown error ocurred..")
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select 'strstatus
                    Case Else
                End Select 'strcommand
            Case Else
        End Select 'stroption
    End Sub
    ''' <summary>
    ''' Shared by every terminal status in ProcessDatabaseReturn. Both removals sit in one Try, so
    ''' an exception on the first skips the second.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Event Hooks"
    ''' <summary>
    ''' Splits the tab area between the two grids. Example: TabControl width 832 gives (832-32)/2 =
    ''' 400 for each grid, with grdRenewalCodes placed at x 414, y 112. Under Option Strict Off the
    ''' Double result is converted to Integer by rounding, so a width of 833 gives 400.5, which
    ''' rounds to 400.
    ''' </summary>
    Private Sub frmW4_Resize(sender As Object, e As EventArgs) _
        Handles Me.Resize
        grdAuthorization.Width = (TabControl1.Width - 32) / 2
        grdRenewalCodes.Location = New Point(grdAuthorization.Width + 14, 112)
        grdRenewalCodes.Width = grdAuthorization.Width
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs)
        SaveData(Nothing)
    End Sub
    Private Sub tsbSaveClose_Click(sender As Object, e As EventArgs)

        ' Saving is attempted only when there are unsaved changes. A clean form closes
        ' immediately.
        If _IsDirty Then
            SaveData(Nothing)
            ' A failed save keeps the form open so the user's edits are not lost.
            If _IsSaved = False Then
                Exit Sub
            End If
        End If
        Me.Close()

    End Sub
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsmClose.Click, tsbClose.Click
        Me.Close()
    End Sub
    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsmPrint.Click, tsbPrintForm.Click
        PrintForm()
    End Sub

    Private Sub frmW4_FormClosed(sender As Object, e As FormClosedEventArgs) _
        Handles Me.FormClosed
        ' Hands the current data object and _Header to whoever listens on DataFormClosed, after
        ' the form has fully closed.
        RaiseEvent DataFormClosed(Me, CurrentDataObject, _Header)
    End Sub
    Private Sub frmW4_FormClosing(sender As Object, e As FormClosingEventArgs) _
        Handles Me.FormClosing
        ' Closing is never cancelled here. Settings are saved and the instance count is
        ' decremented on every close.
        _CloseCancelled = False
        SaveSettings()
        _InstanceCount -= 1
        e.Cancel = False

    End Sub
    Private Sub frmW4_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles Me.KeyPress
        ' Any key press clears a status message that is showing, so old server messages do not
        ' linger.
        If String.IsNullOrEmpty(tslStatus.Text) = False Then
            DisplayStatus(Nothing)
        End If
    End Sub
#End Region
End Class
