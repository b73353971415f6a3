Option Strict Off
Imports System.Windows.Forms
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy

''' <summary>
''' Status bar messages and the checks of an account and of an SSN.
''' </summary>
Public Module modValidations

    Private _SSNLookupDone As Boolean
    Private _SSNFound As Boolean

    Public Sub StatusBarSetMSG(ByVal statusLabel As ToolStripStatusLabel, ByVal msg As String)
        statusLabel.Text = msg
        If statusLabel.Owner IsNot Nothing Then statusLabel.Owner.Refresh()
    End Sub

    Public Sub StatusBarClearMsg(ByVal statusLabel As ToolStripStatusLabel)
        statusLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Checks account against the account layout of the user's GL district (CurrentDistRecord):
    ''' it must fill every account field, i.e. have as many characters as the fields' lengths add
    ''' up to, with no "?" left. The reason of a failure goes to statusLabel.
    ''' </summary>
    Public Function ValidateAccount(ByVal statusLabel As ToolStripStatusLabel, ByRef diNo As String, ByRef year As String, ByRef account As String,
                                    ByVal leaveAutoNumber As Boolean, ByVal copyAcctToFormat As Boolean, ByVal nID As Integer) As Boolean
        Dim acct As String = If(account, "").Trim
        Dim acctLength As Integer = 0
        For i As Integer = 0 To CInt(CurrentDistRecord.AcNoFields)
            acctLength += CInt(CurrentDistRecord.AcFieldLen(i))
        Next

        If acct = "" Then
            statusLabel.Text = "An account is required"
        ElseIf acct.Contains("?") OrElse acct.Length <> acctLength Then
            statusLabel.Text = "The account must have " & acctLength & " characters"
        Else
            statusLabel.Text = " "
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True when ssn has nine digits and the server knows an employee with that SSN: the query for
    ''' the employee's districts (HRPXMN 11/31) ends normally, not with "no employment found".
    ''' </summary>
    Public Function ValidSSN(ByVal socket As TELTANORSocketProxy, ByVal ssn As String) As Boolean
        Dim digits As String = If(ssn, "").Replace("-", "").Replace(" ", "")
        If digits.Length <> 9 OrElse Not IsNumeric(digits) Then Return False

        _SSNLookupDone = False
        _SSNFound = False
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf SSNLookupReply
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf SSNLookupTimeout

        socket.TaskInfo = New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        socket.SendCommand(socket.TaskInfo, New ServerCommandInfo(socket.TaskInfo, "11", "31", "00", "N", digits))

        While Not _SSNLookupDone
            Application.DoEvents()
        End While

        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf SSNLookupReply
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf SSNLookupTimeout
        Return _SSNFound
    End Function

    Private Sub SSNLookupReply(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        _SSNFound = (ServerReqStatus = ServerRequestStatus.ReturnComplete)
        _SSNLookupDone = True
    End Sub

    Private Sub SSNLookupTimeout(ByVal sender As Object)
        _SSNFound = False
        _SSNLookupDone = True
    End Sub

End Module
