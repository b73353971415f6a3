' Stand-in for the maker's global services in TELTANORSystem.TELTANORNetBase: TELTANORGlobal (registered
' callbacks, progress and status, icons, command line, runtime folder), the session module TELTANORClass,
' TELTANORCommandLineParser and TELTANORExceptionManager.
Imports System.IO

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORGlobal

        Friend Shared SocketCallBack As Object
        Friend Shared XDSCallBack As Object
        Friend Shared StatusCallBack As Object
        Friend Shared Terminator As ITerminator

        Public Shared ApplicationFriendlyName As String = ""
        ''' <summary>Command-line key/value pairs (input-file, PORT, SID, ...).</summary>
        Public Shared CmdLineDictionary As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Private Shared _progressOpen As Boolean
        Private Shared _progressPct As Integer
        Private Shared _poster As Control
        Private Shared ReadOnly _posts As New Queue(Of Action)
        Private Shared _pending As Boolean

        Public Shared Sub RegisterSocketCallBack(ByVal cb As Object)
            SocketCallBack = cb
        End Sub

        Public Shared Sub RegisterXDSCallBack(ByVal cb As Object)
            XDSCallBack = cb
        End Sub

        Public Shared Sub RegisterClientServerStatusCallBack(ByVal cb As Object)
            StatusCallBack = cb
        End Sub

        Public Shared Sub RegisterTerminator(ByVal t As ITerminator)
            Terminator = t
        End Sub

        ''' <summary>
        ''' Queues work for the UI thread (the thread that first posts). One queued item runs per
        ''' posted window message, so replies arrive inside Application.Run or any DoEvents loop.
        ''' </summary>
        Friend Shared Sub Post(ByVal work As Action)
            OpenLink()
            _posts.Enqueue(work)
            If Not _pending Then
                _pending = True
                _poster.BeginInvoke(New MethodInvoker(AddressOf RunNext))
            End If
        End Sub

        Private Shared Sub RunNext()
            _pending = False
            If _posts.Count = 0 Then Exit Sub
            Dim work As Action = _posts.Dequeue()
            If _posts.Count > 0 Then
                _pending = True
                _poster.BeginInvoke(New MethodInvoker(AddressOf RunNext))
            End If
            work()
        End Sub

        ''' <summary>Creates, on the calling (UI) thread, the window replies are posted through.</summary>
        Friend Shared Sub OpenLink()
            If _poster Is Nothing OrElse _poster.IsDisposed Then
                _poster = New Control
                Dim handle As IntPtr = _poster.Handle
            End If
        End Sub

        ''' <summary>Drops the callbacks and whatever is still queued (the link is closed).</summary>
        Friend Shared Sub CloseLink()
            _posts.Clear()
            SocketCallBack = Nothing
            XDSCallBack = Nothing
        End Sub

        ''' <summary>A blank 16x16 icon: the maker's icon library is not available.</summary>
        Public Shared Function GetTELTANORIcon(ByVal name As String) As Icon
            Dim ico(1149) As Byte
            Dim head() As Byte = {0, 0, 1, 0, 1, 0, 16, 16, 0, 0, 1, 0, 32, 0, 104, 4, 0, 0, 22, 0, 0, 0,
                                  40, 0, 0, 0, 16, 0, 0, 0, 32, 0, 0, 0, 1, 0, 32, 0}
            Array.Copy(head, ico, head.Length)
            For i As Integer = 22 + 40 + 1024 To ico.Length - 1
                ico(i) = 255
            Next
            Return New Icon(New MemoryStream(ico))
        End Function

        Public Shared Function GetTELTANORStringRes(ByVal name As String) As String
            Dim value As String = TELTANORClass.SessionValue(name)
            Return If(value, "")
        End Function

        ''' <summary>Progress goes to the registered client/server status callback.</summary>
        Public Shared Sub ShowProgress(ByVal title As String, ByVal text As String, ByVal pct As Integer, Optional ByVal topMost As Boolean = False, Optional ByVal showCancel As Boolean = False, Optional ByVal seconds As Integer = 0)
            _progressPct = pct
            If StatusCallBack Is Nothing Then Exit Sub
            If Not _progressOpen Then StatusCallBack.OnStartProgress(Nothing)
            _progressOpen = True
            StatusCallBack.OnProgress(Nothing, pct, text)
        End Sub

        Public Shared Sub CloseProgress()
            If StatusCallBack IsNot Nothing AndAlso _progressOpen Then StatusCallBack.OnCloseProgress(Nothing)
            _progressOpen = False
        End Sub

        Public Shared Sub ShowStatus(ByVal text As String)
            If StatusCallBack IsNot Nothing Then StatusCallBack.OnProgress(Nothing, _progressPct, text)
        End Sub

        Public Shared Sub AddStatus(ByVal level As Integer, ByVal text As String)
            ShowStatus(text)
        End Sub

        ''' <summary>The user's runtime data folder.</summary>
        Public Shared ReadOnly Property TELTANORPathDataQCCUser As String
            Get
                Return StandIn.BackEnd.RuntimeFolder()
            End Get
        End Property

    End Class

    ''' <summary>TELTANORGlobal members the start files reach unqualified through Imports TELTANORSystem.TELTANORNetBase.</summary>
    <HideModuleName()>
    Public Module TELTANORGlobalMembers

        Public Property ApplicationFriendlyName As String
            Get
                Return TELTANORGlobal.ApplicationFriendlyName
            End Get
            Set(ByVal value As String)
                TELTANORGlobal.ApplicationFriendlyName = value
            End Set
        End Property

        Public Property CmdLineDictionary As Dictionary(Of String, String)
            Get
                Return TELTANORGlobal.CmdLineDictionary
            End Get
            Set(ByVal value As Dictionary(Of String, String))
                TELTANORGlobal.CmdLineDictionary = value
            End Set
        End Property

        Public Sub ShowProgress(ByVal title As String, ByVal text As String, ByVal pct As Integer, Optional ByVal topMost As Boolean = False, Optional ByVal showCancel As Boolean = False, Optional ByVal seconds As Integer = 0)
            TELTANORGlobal.ShowProgress(title, text, pct, topMost, showCancel, seconds)
        End Sub

        Public Sub CloseProgress()
            TELTANORGlobal.CloseProgress()
        End Sub

        Public Function GetTELTANORStringRes(ByVal name As String) As String
            Return TELTANORGlobal.GetTELTANORStringRes(name)
        End Function

        Public Function GetTELTANORIcon(ByVal name As String) As Icon
            Return TELTANORGlobal.GetTELTANORIcon(name)
        End Function

    End Module

    ''' <summary>The signed-on user's session, from the back end.</summary>
    Public Module TELTANORClass

        Private _session As Dictionary(Of String, String)
        Friend MainForm As Form

        Friend Function SessionValue(ByVal key As String) As String
            If _session Is Nothing Then _session = StandIn.BackEnd.Session()
            Dim value As String = Nothing
            _session.TryGetValue(key, value)
            Return value
        End Function

        Public UserName As String = SessionValue("UserName")
        Public UserDiNo As String = SessionValue("UserDiNo")
        Public UserYear As String = SessionValue("UserYear")
        Public UserSite As String = SessionValue("UserSite")
        Public UserDiName As String = SessionValue("UserDiName")
        Public SessionID As String = SessionValue("SessionID")
        Public ServerDate As String = SessionValue("ServerDate")

        ''' <summary>Characters start..start+length-1 (1-based) of the user's USERSEC entry for a program.</summary>
        Public Function ProcessRequestForUSERSEC(ByVal program As String, ByVal start As Integer, ByVal length As Integer) As String
            Return Mid(If(UserSecParms(program), "").PadRight(start + length - 1), start, length)
        End Function

        ''' <summary>Parameter string of the user's first USERSEC entry for a program (key = program(8) + suffix), else Nothing.</summary>
        Friend Function UserSecParms(ByVal program As String) As String
            For Each entry As KeyValuePair(Of String, String) In StandIn.BackEnd.UserSecurity(UserName)
                If Trim(Left(entry.Key, 8)) = program Then Return entry.Value
            Next
            Return Nothing
        End Function

        ''' <summary>The stand-in has no help system: a help request shows nothing.</summary>
        Public Sub HelpAddRequest(ByVal action As String, ByVal context As String, ByVal parm1 As String, ByVal parm2 As String)
        End Sub

        Public Sub RegisterMainForm(ByVal frm As Form)
            MainForm = frm
        End Sub

        ''' <summary>Closes the link: no further replies are delivered.</summary>
        Public Sub TELTANORCloseQCC()
            TELTANORGlobal.CloseLink()
        End Sub

    End Module

    Public Module TELTANORCommandLineParser

        Public GetCmdLineKeyPairs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Reads key=value pairs separated by blanks; False when there is none.</summary>
        Public Function ParseCmdLineString(ByVal commandLine As String) As Boolean
            Dim pairs As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each token As String In Split(commandLine, " ")
                Dim i As Integer = InStr(token, "=")
                If i > 1 Then pairs(Left(token, i - 1).TrimStart("-"c, "/"c)) = Mid(token, i + 1)
            Next
            If pairs.Count = 0 Then Return False
            GetCmdLineKeyPairs = pairs
            Return True
        End Function

    End Module

    ''' <summary>Shows an unhandled exception and writes it to the runtime folder's error.log.</summary>
    Public Module TELTANORExceptionManager

        Public Sub TELTANORThreadExceptionHandler(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
            Report(e.Exception)
        End Sub

        Public Sub TELTANORUnhandledApplicationExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
            Report(TryCast(e.ExceptionObject, Exception))
            If e.IsTerminating AndAlso TELTANORGlobal.Terminator IsNot Nothing Then
                TELTANORGlobal.Terminator.TerminateApplication(sender, "Unhandled exception")
            End If
        End Sub

        Private Sub Report(ByVal ex As Exception)
            Dim text As String = If(ex Is Nothing, "Unknown error", ex.ToString)
            File.AppendAllText(Path.Combine(StandIn.BackEnd.RuntimeFolder(), "error.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & vbNewLine)
            MessageBox.Show(text, TELTANORGlobal.ApplicationFriendlyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

    End Module

    ''' <summary>Request helpers that wait for an answer: a program option and a reply flag.</summary>
    Public Class ProgramRequests

        ''' <summary>The option text of a district's program (HRPPMN 03/01), or "-1" when there is none.</summary>
        Public Shared Function GetProgramOption(ByVal district As String, ByVal program As String) As String
            For Each msg As StandIn.Message In StandIn.BackEnd.Request("HRPPMN", "03", "01", "00", "N", (district & program).PadRight(52))
                If msg.Status = "02" Then Return msg.Info
            Next
            Return "-1"
        End Function

        ''' <summary>Waits, pumping messages, until the reply handler sets the flag; False after 30 seconds.</summary>
        Public Shared Function ServerResponse(ByRef responded As Boolean) As Boolean
            Dim limit As Date = Now.AddSeconds(30)
            Do While Not responded AndAlso Now < limit
                Application.DoEvents()
            Loop
            Return responded
        End Function

    End Class

End Namespace
