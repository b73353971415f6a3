' Requests quick-peek menus and quick-peek detail tables from the server and shows the detail in a
' modal grid form. Each request sets up shared state, attaches a receive handler and the timeout
' handler to EntryPoint._HRSCB, sends a command, then spins on _IsProcessing until a handler
' clears it. The receive handlers parse fixed-width records with the FromString functions of the
' nested structures into _QuickPeekResults or _QuickPeekDetail, which the waiting call then
' returns. Because the shared fields are reused by every call, only one request can be in flight
' at a time, and the request handlers refuse to start while _IsProcessing is set.
Option Strict Off
Option Explicit On
Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Public Class QuickPeekManager
    ''' <summary>
    ''' Socket proxy used by the request in progress; its TaskInfo is overwritten on each request,
    ''' so the caller's proxy object is changed too.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORNetBase.TELTANORSocketProxy
    ''' <summary>
    ''' True from just before a command is sent until ProcessGetQuickPeeks,
    ''' ProcessGetQuickPeekDetails or HandleTimeOut clears it; the wait loops and the re-entry
    ''' checks in QuickPeekRequestHandler both read it.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' Filled by ProcessGetQuickPeeks and returned by GetQuickPeeks; on status 04 or an empty reply
    ''' it becomes a one-element array holding a default QUICK_PEEK whose ID is Nothing.
    ''' </summary>
    Private Shared _QuickPeekResults As QUICK_PEEK() = Nothing
    ''' <summary>
    ''' Set to Nothing before each details request, so a timeout or a status-04 reply returns a
    ''' default QUICKPEEK_DETAIL whose TwoDArrayOfRecords is Nothing.
    ''' </summary>
    Private Shared _QuickPeekDetail As QUICKPEEK_DETAIL
    ''' <summary>
    ''' Column to sort the grid by, or -1 for no sort; the event-driven handlers reset it to -1 and
    ''' the keyed handler sets it from its argument before the display routines read it.
    ''' </summary>
    Private Shared _SortColumn As Integer = -1


    ''' <summary>
    ''' Parsed from the override character of a SECURITY record: "Y" gives AlwaysAllow, "X" gives
    ''' NeverAllow and any other character gives UseSourceFormSecurity.
    ''' </summary>
    Public Enum QuikPeekOverrideFlag
        UseSourceFormSecurity = 0
        AlwaysAllow = 1
        NeverAllow = 2
    End Enum

#Region "Structures"


#Region "Quickpeek Structures"
    ''' <summary>
    ''' One entry of the quick-peek menu, parsed from a 100-character server record; SecuritySpec is
    ''' filled in afterwards by ProcessGetQuickPeeks from a matching SECURITY record.
    ''' </summary>
    Public Structure QUICK_PEEK
        ''' <summary>
        ''' Field widths add up to 100: ID 8, description 50, class 3, support flag 1, default label
        ''' 10, custom label 20, reserved 8.
        ''' </summary>
        Const Size As Integer = _
        8 + 50 + 3 + 1 + 10 + 20 + 8
        Dim ID As String
        Dim Description As String
        Dim ClassID As String
        Dim ServerSupportFlag As Boolean
        Dim DefaultLabel As String
        Dim CustomLabel As String
        Dim RFU As String

        Dim SecuritySpec As QUICK_PEEK_SECURITY_SPEC
        ''' <summary>
        ''' Cuts each field at a fixed offset that follows from the widths in Size, for example the
        ''' description runs from offset 8 for 50 characters and the class ID from offset 58 for 3.
        ''' </summary>
        Shared Function FromString(ByVal theString As String) As QUICK_PEEK
            Dim RetVal As QUICK_PEEK

            If theString Is Nothing Then
                Return RetVal
            End If

            ' Nothing or a record shorter than 100 characters gives a default structure with every
            ' string Nothing, which callers detect through ID Is Nothing.
            If theString.Length < Size Then
                Return RetVal
            End If

            ' just grab the exact number of characters.
            With RetVal
                .ID = theString.Substring(0, 8)
                .Description = theString.Substring(8, 50)
                .ClassID = theString.Substring(58, 3)
                .ServerSupportFlag = HPYesNoToBoolean(theString.Substring(61, 1))
                .DefaultLabel = theString.Substring(62, 10)
                .CustomLabel = theString.Substring(72, 20)
                ' After this step both labels hold the same text: a blank custom label takes the
                ' default, otherwise the default is replaced by the custom one.
                If String.IsNullOrWhiteSpace(.CustomLabel) Then
                    .CustomLabel = .DefaultLabel
                Else
                    .DefaultLabel = .CustomLabel
                End If
                ' Takes everything from offset 92, so a longer record leaves its extra characters
                ' in RFU.
                .RFU = theString.Substring(92)
                ' A new spec has OverrideFlag 0, which is UseSourceFormSecurity, until a SECURITY
                ' record replaces it.
                .SecuritySpec = New QUICK_PEEK_SECURITY_SPEC
            End With

            Return RetVal
        End Function

        Public Overrides Function ToString() As String
            Return Trim(Me.Description)
        End Function

        ''' <summary>
        ''' Delegates to IsQPDistrictWide, so the class-ID range rule is kept in one place.
        ''' </summary>
        Public ReadOnly Property IsDistrictWide As Boolean
            Get
                Return QuickPeekManager.IsQPDistrictWide(Me)
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Returns False only when the server support flag is off or the override is NeverAllow;
    ''' UseSourceFormSecurity and AlwaysAllow both return True here.
    ''' </summary>
    Public Shared Function ShouldQPBeDisplayed(ByVal theQP As QUICK_PEEK) As Boolean
        Dim RetVal As Boolean = True

        If theQP.ServerSupportFlag = False Then
            RetVal = False
        ElseIf theQP.SecuritySpec.OverrideFlag = QuikPeekOverrideFlag.AlwaysAllow Then
            RetVal = True
        ElseIf theQP.SecuritySpec.OverrideFlag = QuikPeekOverrideFlag.NeverAllow Then
            RetVal = False
        Else
            RetVal = True
        End If

        Return RetVal
    End Function

    ' distinguishes between 'by school' and 'Districtwide' quickpeeks.
    Public Shared Function IsQPDistrictWide(ByVal theQP As QUICK_PEEK) As Boolean
        Dim RetVal As Boolean = False
        Try
            Dim ClassID As Integer = 0

            ' A class ID from 200 to 299 means district-wide: "202" gives True, "199" or "300"
            ' gives False, and Nothing or text that does not parse gives False.
            If Integer.TryParse(theQP.ClassID, ClassID) Then
                RetVal = ClassID >= 200 AndAlso ClassID < 300
            End If
        Catch ex As Exception

        End Try

        Return RetVal
    End Function

    ''' <summary>
    ''' Security override for the quick peek at the same position in the menu, parsed from a
    ''' 100-character record whose first eight characters are "SECURITY".
    ''' </summary>
    Public Structure QUICK_PEEK_SECURITY_SPEC
        ''' <summary>
        ''' 8 + 8 + 4 + 1 + 79 = 100; the leading plus sign is unary and does not change the sum.
        ''' </summary>
        Const Size As Integer = _
        +8 + 8 + 4 + 1 + 79
        Dim QPSecurityIndicator As String
        Dim ID As String
        Dim SourceFormID As String
        Dim OverrideFlag As QuikPeekOverrideFlag
        Dim RFU As String
        Shared Function FromString(ByVal theString As String) As QUICK_PEEK_SECURITY_SPEC
            Dim RetVal As QUICK_PEEK_SECURITY_SPEC

            If theString Is Nothing Then
                Return RetVal
            End If

            If theString.Length < Size Then
                Return RetVal
            End If

            ' just grab the exact number of characters.
            With RetVal
                .QPSecurityIndicator = theString.Substring(0, 8)
                .ID = theString.Substring(8, 8)
                .SourceFormID = theString.Substring(16, 4)
                ' The override flag is the single character at offset 20, after the 8-character
                ' indicator, 8-character ID and 4-character source form ID.
                Select Case theString.Substring(20, 1)
                    Case "Y" : .OverrideFlag = QuikPeekOverrideFlag.AlwaysAllow
                    Case "X" : .OverrideFlag = QuikPeekOverrideFlag.NeverAllow
                    Case Else : .OverrideFlag = QuikPeekOverrideFlag.UseSourceFormSecurity
                End Select
                ' RFU starts at offset 21 and holds the remaining characters.
                .RFU = theString.Substring(21)
            End With

            Return RetVal
        End Function

    End Structure

    ''' <summary>
    ''' Request sent with a details command; ToString builds the 200-character text that goes on the
    ''' wire.
    ''' </summary>
    Public Structure QUICKPEEK_REQUESTBUFFER
        ''' <summary>
        ''' 8 for the quick-peek ID, 12 for district plus "0" plus SSN, 2 for the fiscal year and
        ''' 178 for the generic area.
        ''' </summary>
        Const Size As Integer = _
        8 + 12 + 2 + 178
        Dim QuickPeekID As String
        Dim Di0SSN As String
        Dim FiscalYear As String
        Dim GenericArea As String
        ''' <summary>
        ''' Each argument that is Nothing leaves its field Nothing, and ToString later writes spaces
        ''' or zeros of the right width in its place.
        ''' </summary>
        Public Sub New(ByVal id As String, _
                       ByVal Di As String, _
                       ByVal ssn As String, _
                       ByVal FY As String, _
                       ByVal pGenericArea As String)


            If id IsNot Nothing Then
                Me.QuickPeekID = TELTANORNetBase.CoreRoutines.GetFixedLengthString(id, 8, " "c, True)
            End If
            ' The district is sized to 2, a literal "0" is added and the SSN is sized to 9, giving
            ' the 12 characters the layout expects; if either part is Nothing the whole field
            ' stays Nothing.
            If Di IsNot Nothing AndAlso ssn IsNot Nothing Then
                Me.Di0SSN = TELTANORNetBase.CoreRoutines.GetFixedLengthString(Di, 2, "0"c, False) & _
                    "0" & _
                    TELTANORNetBase.CoreRoutines.GetFixedLengthString(ssn, 9, "0"c, False)
            End If

            If FY IsNot Nothing Then
                Me.FiscalYear = TELTANORNetBase.CoreRoutines.GetFixedLengthString(FY, 2, "0"c, False)
            End If
            If pGenericArea IsNot Nothing Then
                Me.GenericArea = TELTANORNetBase.CoreRoutines.GetFixedLengthString(pGenericArea, 178, CChar(Space(1)), True)
            End If
        End Sub
        ''' <summary>
        ''' Overload without a fiscal year, which sends "00".
        ''' </summary>
        Public Sub New(ByVal id As String, _
                       ByVal Di As String, _
                       ByVal ssn As String, _
                       ByVal pGenericArea As String)
            Me.New(id, Di, ssn, "00", pGenericArea)

        End Sub
        ''' <summary>
        ''' Fields are appended in layout order; a Nothing or all-blank field is replaced by 8
        ''' spaces, 12 spaces, "00" or 178 spaces, so the offsets of later fields do not shift.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim Buf As New StringBuilder

            If Me.QuickPeekID IsNot Nothing Then
                If Trim(Me.QuickPeekID).Length > 0 Then
                    Buf.Append(Me.QuickPeekID)
                Else
                    Buf.Append(Space(8))
                End If
            Else
                Buf.Append(Space(8))
            End If

            If Me.Di0SSN IsNot Nothing Then
                If Trim(Me.Di0SSN).Length > 0 Then
                    Buf.Append(Me.Di0SSN)
                Else
                    Buf.Append(Space(12))
                End If
            Else
                Buf.Append(Space(12))
            End If

            ' Unlike the other fields, a missing fiscal year is filled with zeros rather than
            ' spaces.
            If Me.FiscalYear IsNot Nothing Then
                If Trim(Me.FiscalYear).Length > 0 Then
                    Buf.Append(Me.FiscalYear)
                Else
                    Buf.Append(New String("0"c, 2))
                End If
            Else
                Buf.Append(New String("0"c, 2))
            End If

            If Me.GenericArea IsNot Nothing Then
                If Trim(Me.GenericArea).Length > 0 Then
                    Buf.Append(Me.GenericArea)
                Else
                    Buf.Append(Space(178))
                End If
            Else
                Buf.Append(Space(178))
            End If

            Return Buf.ToString
        End Function


    End Structure

    ''' <summary>
    ''' First record of a details reply: a 1-character indicator, a 1-character output type, a
    ''' 4-digit record length and reserved text, 200 characters in all.
    ''' </summary>
    Public Structure QUICKPEEK_HEADER
        Const Size As Integer = 200
        Dim HeaderIndicator As String
        Dim OutputType As String
        Dim RecordLength As Integer
        Dim RFU As String
        Shared Function FromString(ByVal theString As String) As QUICKPEEK_HEADER
            Dim RetVal As QUICKPEEK_HEADER

            If theString Is Nothing Then
                Return RetVal
            End If

            If theString.Length < Size Then
                Return RetVal
            End If

            ' just grab the exact number of characters.
            If theString.Length > Size Then
                ' Longer input is cut to 200 so RFU always ends at the header's own boundary.
                theString = theString.Substring(0, Size)
            End If


            With RetVal
                .HeaderIndicator = theString.Substring(0, 1)
                .OutputType = theString.Substring(1, 1)
                ' A blank or non-numeric length field gives 0 instead of an exception, e.g. " 120"
                ' trims to 120 and "ABCD" gives 0.
                Try : .RecordLength = Integer.Parse(Trim(theString.Substring(2, 4)))
                Catch ex As Exception : .RecordLength = 0
                End Try
                .RFU = theString.Substring(6)
            End With

            Return RetVal
        End Function

    End Structure


    ''' <summary>
    ''' Describes one column of the detail grid: its number, start offset and width in a data row,
    ''' type, heading and display flags.
    ''' </summary>
    Public Structure QUICKPEEK_COLUMN_DESCRIPTOR
        ''' <summary>
        ''' 1+2+3+2+1+50+1+1+1+1+8+129 = 200, and the running sums give the offsets used below
        ''' (heading at 9, key flag at 59, formal identifier at 63, reserved from 71).
        ''' </summary>
        Const Size As Integer = _
            1 + 2 + 3 + 2 + 1 + 50 + 1 + 1 + 1 + 1 + 8 + 129
        Dim ColumnDescIndicator As String
        Dim ColumnNumber As Integer
        Dim ColumnStart As Integer
        Dim ColumnLength As Integer
        Dim ColumnDataType As String
        Dim ColumnHeader As String
        Dim KeyFlag As String
        Dim SequenceFlag As String
        Dim ColumnHideFlag As String
        Dim ColumnJustification As String
        Dim FormalColumnIdentifier As String
        Dim RFU As String
        Shared Function FromString(ByVal theString As String) As QUICKPEEK_COLUMN_DESCRIPTOR
            Dim RetVal As QUICKPEEK_COLUMN_DESCRIPTOR

            If theString Is Nothing Then
                Return RetVal
            End If

            If theString.Length < Size Then
                Return RetVal
            End If

            ' just grab the exact number of characters.
            If theString.Length > Size Then
                theString = theString.Substring(0, Size)
            End If


            With RetVal
                .ColumnDescIndicator = theString.Substring(0, 1)
                ' Each numeric field is trimmed and parsed, with any parse failure giving 0; for
                ' example a start field of "012" gives 12.
                Try : .ColumnNumber = Integer.Parse(Trim(theString.Substring(1, 2)))
                Catch ex As Exception : .ColumnNumber = 0
                End Try
                Try : .ColumnStart = Integer.Parse(Trim(theString.Substring(3, 3)))
                Catch ex As Exception : .ColumnStart = 0
                End Try
                Try : .ColumnLength = Integer.Parse(Trim(theString.Substring(6, 2)))
                Catch ex As Exception : .ColumnLength = 0
                End Try
                .ColumnDataType = theString.Substring(8, 1)
                ' Text fields are trimmed here, while the indicator, data type and RFU keep their
                ' spaces.
                .ColumnHeader = Trim(theString.Substring(9, 50))
                .KeyFlag = Trim(theString.Substring(59, 1))
                .SequenceFlag = Trim(theString.Substring(60, 1))
                .ColumnHideFlag = Trim(theString.Substring(61, 1))
                .ColumnJustification = Trim(theString.Substring(62, 1))
                .FormalColumnIdentifier = Trim(theString.Substring(63, 8))
                .RFU = theString.Substring(71)
            End With

            Return RetVal
        End Function

    End Structure

    ''' <summary>
    ''' A data row: a 1-character indicator followed by the row's raw text, which column descriptors
    ''' cut into cells by start and length.
    ''' </summary>
    Public Structure QUICKPEEK_DATARECORD
        ''' <summary>
        ''' Size is a shared field rather than a constant, so every data record is checked and cut
        ''' against whatever length was last assigned to it.
        ''' </summary>
        Shared Size As Integer
        Dim DataRecordIndicator As String
        Dim ActualData As String
        Shared Function FromString(ByVal theString As String) As QUICKPEEK_DATARECORD
            Dim RetVal As QUICKPEEK_DATARECORD

            If theString Is Nothing Then
                Return RetVal
            End If

            If theString.Length < Size Then
                Return RetVal
            End If

            ' just grab the exact number of characters.
            If theString.Length > Size Then
                theString = theString.Substring(0, Size)
            End If

            With RetVal
                .DataRecordIndicator = theString.Substring(0, 1)
                ' Everything after the indicator, already limited to Size characters by the
                ' truncation above.
                .ActualData = theString.Substring(1)
            End With

            Return RetVal
        End Function

    End Structure

    Partial Public Structure QUICKPEEK_DETAIL
        Dim Header As QUICKPEEK_HEADER
        Dim ColumnDescriptors As QUICKPEEK_COLUMN_DESCRIPTOR()
        Dim DataRecords As QUICKPEEK_DATARECORD()

        ''' <summary>
        ''' Grid of cell text read by the display routines; only a Nothing value makes them show the
        ''' no-records message.
        ''' </summary>
        Private mTwoDArrayOfRecords As String(,)
        Public ReadOnly Property TwoDArrayOfRecords As String(,)
            Get
                Return Me.mTwoDArrayOfRecords
            End Get
        End Property

        ''' <summary>
        ''' Linear scan down the first dimension comparing the key column after trimming both sides,
        ''' so " 42" matches "42 "; returns the first matching row index or -1 when the array is
        ''' Nothing or nothing matches.
        ''' </summary>
        Private Shared Function GetRowForKeyEntry(ByVal the2DArray As String(,), ByVal keyColIdx As Integer, ByVal keyColEntry As String) As Integer
            Dim RetVal As Integer = -1

            If the2DArray Is Nothing Then Return -1

            Dim startIdx As Integer = LBound(the2DArray, 1)
            Dim endIdx As Integer = UBound(the2DArray, 1)
            For Idx As Integer = startIdx To endIdx
                ' Cells that are Nothing are skipped instead of compared.
                If the2DArray(Idx, keyColIdx) Is Nothing Then

                ElseIf Trim(the2DArray(Idx, keyColIdx)) = Trim(keyColEntry) Then
                    RetVal = Idx
                    Exit For
                End If
            Next

            Return RetVal
        End Function
    End Structure
#End Region

#End Region

#Region "Quick Peek Requests"
    ''' <summary>
    ''' Convenience overload that serialises the request buffer with its ToString and sends that
    ''' text.
    ''' </summary>
    Public Shared Function GetQuickPeekDetails( _
        ByRef SearchSocket As TELTANORNetBase.TELTANORSocketProxy, _
        ByVal QPRB As QUICKPEEK_REQUESTBUFFER) As QUICKPEEK_DETAIL
        Return GetQuickPeekDetails(SearchSocket, QPRB.ToString)
    End Function
    ''' <summary>
    ''' Blocking request for quick-peek detail: it returns only after ProcessGetQuickPeekDetails or
    ''' HandleTimeOut has cleared _IsProcessing.
    ''' </summary>
    Public Shared Function GetQuickPeekDetails( _
        ByRef SearchSocket As TELTANORNetBase.TELTANORSocketProxy, _
        ByVal QPRB As String) As QUICKPEEK_DETAIL

        Dim CMD As String = QPRB
        ' Records must be cached because the status-03 handler reads the whole reply from
        ' _HRSCB.Records rather than from its own arguments.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        ' Both handlers are attached before the send so no reply or timeout can arrive before they
        ' are attached; each handler detaches itself when it finishes.
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut

        ' The proxy is kept in the shared field and given this command's task info, replacing
        ' whatever an earlier request set.
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        Dim cmdInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "12", "11", "00", "N", CMD)

        ' Cleared before the send so that a timeout or a no-records reply cannot return detail
        ' left over from an earlier call.
        _QuickPeekDetail = Nothing
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = cmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        ' The loop has no limit of its own; Application.DoEvents keeps the UI thread pumping
        ' messages, and the wait ends only when a handler clears _IsProcessing.
        Do While _IsProcessing
            Application.DoEvents()
        Loop
        ' Ensures the timeout handler is detached even when the receive handler ended the wait
        ' without a 03 or 04 status.
        Try : RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex As Exception
        End Try
        Return _QuickPeekDetail
    End Function

    ''' <summary>
    ''' Blocking request for the quick-peek menu with the same handler-and-wait pattern as
    ''' GetQuickPeekDetails, but with the menu command and ProcessGetQuickPeeks.
    ''' </summary>
    Public Shared Function GetQuickPeeks( _
        ByRef SearchSocket As TELTANORNetBase.TELTANORSocketProxy, _
        ByVal Key As String) As QUICK_PEEK()
        Dim CMD As String = Key
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut

        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        Dim cmdInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "10", "01", "00", "N", CMD)

        ' _QuickPeekResults is not reset here, so after a timeout the caller receives whatever the
        ' previous menu request stored, or Nothing if there was none.
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = cmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        Do While _IsProcessing
            Application.DoEvents()
        Loop
        Try : RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex As Exception
        End Try
        Return _QuickPeekResults
    End Function

    ''' <summary>
    ''' The Employee and String overloads both pass their last argument as Object so the general
    ''' overload can tell them apart by runtime type.
    ''' </summary>
    Public Shared Sub DisplayQuickPickDetails(ByVal caller As Object, ByVal theQuikPeek As QUICK_PEEK, ByVal qpd As QUICKPEEK_DETAIL, ByVal QPName As String, ByVal emp As Employee)
        DisplayQuickPickDetails(caller, theQuikPeek, qpd, QPName, CType(emp, Object))
    End Sub
    Public Shared Sub DisplayQuickPickDetails(ByVal caller As Object, ByVal theQuikPeek As QUICK_PEEK, ByVal qpd As QUICKPEEK_DETAIL, ByVal QPName As String, ByVal distName As String)
        DisplayQuickPickDetails(caller, theQuikPeek, qpd, QPName, CType(distName, Object))
    End Sub
    ''' <summary>
    ''' Shows a message box when the detail has no grid, otherwise opens the grid form as a dialog
    ''' titled with the quick peek's description and the employee name, district or given text.
    ''' </summary>
    Public Shared Sub DisplayQuickPickDetails(ByVal caller As Object, ByVal theQuikPeek As QUICK_PEEK, ByVal qpd As QUICKPEEK_DETAIL, ByVal QPName As String, ByVal distOrEmployee As Object)
        ' With On Error Resume Next any failing statement is skipped and the method carries on
        ' with the next one, so the routine never throws to its caller.
        On Error Resume Next

        Dim objQuickPeek As String = Trim(theQuikPeek.Description)
        Dim callerName As String = String.Empty
        Dim targetName As String = String.Empty
        Dim callerForm As Form = TryCast(caller, Form)
        callerName = CStr(IIf(callerForm IsNot Nothing, callerForm.Name, String.Empty))

        Dim emp As Employee = Nothing
        ' Only an exact Employee runtime type is treated as an employee; anything else is
        ' converted to a string and used as the title target.
        If distOrEmployee.GetType Is GetType(Employee) Then
            emp = CType(distOrEmployee, Employee)
            targetName = Employee.getDisplayedName(emp)
        Else
            targetName = CStr(distOrEmployee)
        End If

        ' This is the path taken for timeouts, status 04 and empty replies, since each leaves the
        ' detail at its default.
        If qpd.TwoDArrayOfRecords Is Nothing Then
            MsgBox("No " & objQuickPeek & " records found for " & targetName, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, _
                objQuickPeek & " for " & targetName)
        Else
            Dim theText As String = String.Empty
            ' A district-wide quick peek for an employee is titled by the employee's district
            ' instead of the person, e.g. "Payroll for Dist: 05".
            If theQuikPeek.IsDistrictWide Then

                If emp IsNot Nothing Then
                    theText = objQuickPeek & " for Dist: " & emp.District
                Else
                    theText = objQuickPeek & " for " & targetName
                End If
            Else
                theText = objQuickPeek & " for " & targetName
            End If

            Dim displayForm As New frmQuickPeeksGridView(theQuikPeek, qpd)
            Dim colCount As Integer = UBound(qpd.TwoDArrayOfRecords, 1) + 1
            displayForm.DisplayQPDetail(qpd)
            displayForm.Text = theText
            ' A column set by the keyed QuickPeekRequestHandler overload is applied after the data
            ' is loaded so the sort acts on the rows.
            If _SortColumn <> -1 Then
                displayForm.SortByColumn(_SortColumn)
            End If
            ' A Form caller becomes the dialog's owner; any other caller gets an ownerless dialog.
            If callerForm IsNot Nothing Then
                displayForm.ShowDialog(callerForm)
            Else
                displayForm.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Variant for requests that have no QUICK_PEEK: the caller supplies the title and the form
    ''' size, and the form is built with Nothing in place of the quick peek.
    ''' </summary>
    Public Shared Sub NewDisplayQuickPickDetails(ByVal caller As Object, ByVal desc As String, ByVal qpd As QUICKPEEK_DETAIL, ByVal width As Integer, ByVal height As Integer)
        On Error Resume Next

        Dim callerName As String = String.Empty
        Dim callerForm As Form = TryCast(caller, Form)
        callerName = CStr(IIf(callerForm IsNot Nothing, callerForm.Name, String.Empty))
        If qpd.TwoDArrayOfRecords Is Nothing Then
            MsgBox("No " & desc & " records found.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
        Else
            Dim displayForm As New frmQuickPeeksGridView(Nothing, qpd, width, height)
            Dim colCount As Integer = UBound(qpd.TwoDArrayOfRecords, 1) + 1
            displayForm.DisplayQPDetail(qpd)
            displayForm.Text = desc
            If _SortColumn <> -1 Then
                displayForm.SortByColumn(_SortColumn)
            End If
            If callerForm IsNot Nothing Then
                displayForm.ShowDialog(callerForm)
            Else
                displayForm.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts the Employee to its EMP_DATA structure and uses that overload; the structure is
    ''' turned back into an Employee for the display step.
    ''' </summary>
    Public Shared Sub QuickPeekRequestHandler(ByVal callerForm As Form, ByVal sender As Object, ByVal e As System.EventArgs, ByVal emp As Employee)
        QuickPeekRequestHandler(callerForm, sender, e, Employee.ToStructure(emp))
    End Sub
    Public Shared Sub QuickPeekRequestHandler(ByVal callerForm As Form, ByVal sender As Object, ByVal e As System.EventArgs, ByVal emp As Employee.EMP_DATA)
        Try
            ' Because the wait loop pumps messages, a second menu click can arrive during a
            ' request; this check drops it instead of overwriting the shared state.
            If _IsProcessing Then Exit Sub
            ' Menu-driven requests always show the grid unsorted.
            _SortColumn = -1

            ' The sender is either a ToolStripMenuItem or a ToolStripDropDownButton whose Tag
            ' holds the QUICK_PEEK; a Tag of another type makes DirectCast throw, and the outer
            ' Catch ends the request silently.
            Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
            Dim theQuikPeek As QUICK_PEEK = Nothing
            Dim qpText As String = String.Empty
            If menuItem IsNot Nothing Then
                theQuikPeek = DirectCast(menuItem.Tag, QUICK_PEEK)
                qpText = menuItem.Text
            Else
                Dim menuButton As ToolStripDropDownButton = TryCast(sender, ToolStripDropDownButton)
                theQuikPeek = DirectCast(TryCast(sender, ToolStripDropDownButton).Tag, QUICK_PEEK)
                qpText = menuButton.Text
            End If
            ' A default QUICK_PEEK, such as the placeholder left by an empty menu reply, has a
            ' Nothing ID and is not requested.
            If theQuikPeek.ID Is Nothing Then Exit Sub
            ' Quick peeks whose ID contains "COMMENTS" are not requested here.
            If theQuikPeek.ID.Contains("COMMENTS") Then Exit Sub

            Dim empName As String = Employee.getDisplayedName(emp)
            Dim ssn As String = emp.SSN
            Dim fy As String = TELTANORNetBase.TELTANORClass.UserYear
            Dim genericArea As String = GetGenericParmsForQuickPeek(theQuikPeek.ID)
            Dim district As String = emp.District
            ' For an employee that is not valid the request falls back to the user's own district
            ' and a zero SSN.
            If emp.IsValidEmployee = False Then
                district = TELTANORNetBase.TELTANORClass.UserDiNo
                Dim distPrompt As String = "Dist: " & district
                ssn = "000000000"
            End If
            ' District-wide quick peeks are requested with a zero SSN so the reply covers the
            ' district, not one person.
            If theQuikPeek.IsDistrictWide = True Then
                Dim distPrompt As String = "Dist: " & district
                ssn = "000000000"
            End If

            ' Class 202 uses the current calendar year's last two digits instead of the user's
            ' year, e.g. 2025 becomes "25".
            If theQuikPeek.ClassID = "202" Then
                fy = Year(Today).ToString.Substring(2)
            End If


            ' District, SSN and year are formatted into the fixed-width fields by the
            ' QUICKPEEK_REQUESTBUFFER constructor.
            Dim aQPRB As New QUICKPEEK_REQUESTBUFFER(theQuikPeek.ID, district, ssn, fy, genericArea)
            Dim qpDetail As QUICKPEEK_DETAIL = GetQuickPeekDetails(EntryPoint._MySocketProxy, aQPRB)
            DisplayQuickPickDetails(callerForm, theQuikPeek, qpDetail, qpText, Employee.FromStructure(emp))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' District-only variant: it always sends a zero SSN and the user's year, whatever the quick
    ''' peek's class.
    ''' </summary>
    Public Shared Sub QuickPeekRequestHandler(ByVal callerForm As Form, ByVal sender As Object, ByVal e As System.EventArgs, ByVal dist As String)
        Try
            If _IsProcessing Then Exit Sub
            _SortColumn = -1

            Dim menuItem As ToolStripMenuItem = TryCast(sender, ToolStripMenuItem)
            Dim theQuikPeek As QUICK_PEEK = Nothing
            Dim qpText As String = String.Empty
            If menuItem IsNot Nothing Then
                theQuikPeek = DirectCast(menuItem.Tag, QUICK_PEEK)
                qpText = menuItem.Text
            Else
                Dim menuButton As ToolStripDropDownButton = TryCast(sender, ToolStripDropDownButton)
                theQuikPeek = DirectCast(TryCast(sender, ToolStripDropDownButton).Tag, QUICK_PEEK)
                qpText = menuButton.Text
            End If
            If theQuikPeek.ID Is Nothing Then Exit Sub
            If theQuikPeek.ID.Contains("COMMENTS") Then Exit Sub

            ' Passed as the display target, so the title reads like "<description> for Dist: 12".
            Dim distPrompt As String = "Dist: " & dist
            Dim genericArea As String = GetGenericParmsForQuickPeek(theQuikPeek.ID)
            Dim aQPRB As New QUICKPEEK_REQUESTBUFFER(theQuikPeek.ID, dist, "000000000", TELTANORNetBase.TELTANORClass.UserYear, genericArea)
            Dim qpDetail As QUICKPEEK_DETAIL = GetQuickPeekDetails(EntryPoint._MySocketProxy, aQPRB)
            DisplayQuickPickDetails(callerForm, theQuikPeek, qpDetail, qpText, distPrompt)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends a hand-built 31-character key as the raw command text instead of a 200-character
    ''' request buffer, and records the requested sort column before the display step reads it.
    ''' </summary>
    Public Shared Sub QuickPeekRequestHandler(ByVal callerForm As Object, ByVal dist As String, ByVal fy As String, ByVal site As String, ByVal desc As String, ByVal width As Integer, ByVal height As Integer, ByVal SortColumn As Integer)
        Try
            If _IsProcessing Then Exit Sub
            _SortColumn = SortColumn
            ' The key starts as 31 spaces so positions not written below stay blank.
            Const size As Integer = 31
            Dim searchKey As String = Space(size)
            Try
                ' Mid assignment overwrites characters in place: positions 1-3 take the
                ' zero-padded district, e.g. "7" becomes "007", and positions 4-7 take up to four
                ' characters from getFullYear.
                Mid(searchKey, 1, 3) = dist.PadLeft(3, "0"c)
                Mid(searchKey, 4, 4) = getFullYear(fy)
                ' Mid writes at most as many characters as the replacement has, so a 3-character
                ' site such as "012" fills positions 8-10 and position 11 stays a space.
                Mid(searchKey, 8, 4) = site.PadLeft(3, "0"c)
            Catch ex As Exception

            End Try
            ' If building the key failed part-way, the inner Catch lets the request go out with
            ' the remaining positions still blank.
            Dim qpDetail As QUICKPEEK_DETAIL = GetQuickPeekDetails(EntryPoint._MySocketProxy, searchKey)
            NewDisplayQuickPickDetails(callerForm, desc, qpDetail, width, height)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Function GetGenericParmsForQuickPeek(ByVal theQPID As String) As String
        Dim RetVal As String = Nothing

        Return RetVal
    End Function

#Region "Event Handlers"
    ''' <summary>
    ''' Receive callback for detail requests: it acts only on command 12, option 11, and builds
    ''' _QuickPeekDetail from the cached records.
    ''' </summary>
    Private Shared Sub ProcessGetQuickPeekDetails(ByVal sender As Object, ByRef MH As TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim Records As String() = Nothing
        Select Case MH.strCmd
            Case "12" 'Getting
                Select Case MH.strOption
                    Case "11" 'Quick Peek Lookup
                        Select Case MH.strStatus
                            ' Status 03 marks the final record, so the handlers are detached
                            ' before the cached records are parsed.
                            Case "03" 'Last Record
                                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
                                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
                                Records = EntryPoint._HRSCB.Records
                                ' A Nothing first record means no rows were cached, which is
                                ' treated like no data.
                                If Records(LBound(Records)) Is Nothing Then
                                    _QuickPeekDetail = Nothing
                                Else
                                    Dim qpDetail As New QUICKPEEK_DETAIL
                                    _QuickPeekDetail = qpDetail.FromStringArray(Records)
                                End If
                            ' Status 04 means nothing matched; the detail is left at its default
                            ' so the display shows the no-records message.
                            Case "04" 'no records were found.
                                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
                                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
                                _QuickPeekDetail = Nothing
                        End Select
                        ' Placed after the inner Select, so any status for this command and option
                        ' ends the caller's wait, but only 03 and 04 detach the handlers.
                        _IsProcessing = False
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Receive callback for menu requests: it acts only on command 10, option 01, and builds
    ''' _QuickPeekResults from the cached records.
    ''' </summary>
    Private Shared Sub ProcessGetQuickPeeks(ByVal sender As Object, ByRef MH As TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim Records As String() = Nothing
        Select Case MH.strCmd
            Case "10"
                Select Case MH.strOption
                    Case "01" 'Quick Peek Menu Command
                        Select Case MH.strStatus
                            Case "03" 'Last Record
                                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
                                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
                                Records = EntryPoint._HRSCB.Records
                                If Records(LBound(Records)) Is Nothing Then
                                    ' An empty reply becomes a single default QUICK_PEEK rather
                                    ' than Nothing.
                                    ReDim _QuickPeekResults(0)
                                Else
                                    Dim curPK As Integer = 0
                                    Dim curSecPK As Integer = 0
                                    ' The reply is split with 100, the record size of both
                                    ' QUICK_PEEK and QUICK_PEEK_SECURITY_SPEC.
                                    For Each qpPK As String In SplitRecords(Records, 100)
                                        ' SECURITY records attach to quick peeks by their own
                                        ' counter, so the third SECURITY record goes to the third
                                        ' quick peek read from this reply.
                                        If qpPK.Substring(0, 8) = "SECURITY" Then
                                            _QuickPeekResults(curSecPK).SecuritySpec = QUICK_PEEK_SECURITY_SPEC.FromString(qpPK)
                                            curSecPK += 1
                                        Else
                                            ' The array is resized to exactly curPK + 1 elements
                                            ' each time, so it ends with one element per
                                            ' quick-peek record, dropping any larger array left by
                                            ' an earlier call.
                                            ReDim Preserve _QuickPeekResults(curPK)
                                            _QuickPeekResults(curPK) = QUICK_PEEK.FromString(qpPK)
                                            curPK += 1
                                        End If
                                    Next
                                End If
                            Case "04" 'no records were found.
                                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
                                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
                                ' No records gives the same single default entry as an empty
                                ' reply.
                                ReDim _QuickPeekResults(0)

                        End Select
                        _IsProcessing = False
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Shared by both request types and unaware of which one timed out, so it detaches both receive
    ''' handlers and itself; detaching a handler that is not attached does nothing.
    ''' </summary>
    Private Shared Sub HandleTimeOut(ByVal sender As Object)
        Try : RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
        Catch ex As Exception
        End Try

        Try : RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
        Catch ex As Exception
        End Try

        Try : RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex As Exception
        End Try
        ' Ends the caller's wait with whatever result field the request left behind.
        _IsProcessing = False
    End Sub

#End Region

#End Region
End Class
