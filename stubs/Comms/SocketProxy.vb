' Stand-in for the maker's socket proxy (TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy and its
' root-namespace twin QSSNETBase.TELTANORSocketProxy). Requests go to the in-process back end
' (StandIn.BackEnd); the reply is posted to the UI thread and its messages are handed to the
' registered socket callback in order, never inside SendCommand.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORSocketProxy

        ''' <summary>The task the next request goes to.</summary>
        Public TaskInfo As ServerTaskInfo
        ''' <summary>The command last set by the caller.</summary>
        Public CommandInfo As ServerCommandInfo

        ''' <summary>What a handler finds in MessageHeaderNET.strStatus (01..04).</summary>
        Public Enum DataInstruction
            Progress = 1
            CacheRecords = 2
            Records = 3
            Failed = 4
        End Enum

        Public Enum ServerRequestStatus
            RequestProcessSuccessful = 1
            ReturnData = 2
            ReturnComplete = 3
            RequestFailed = 4
        End Enum

        ''' <summary>Header of one reply message.</summary>
        Public Class MessageHeaderNET
            Public strStatus As String
            Public strOption As String
            Public strCmd As String
            Public strRec_Size As String
            Public strNum_Recs As String
        End Class

        ''' <summary>Record layout family of the server ("QDBI").</summary>
        Public ReadOnly Property ServerDataType As String
            Get
                Return TELTANORClass.SessionValue("ServerDataType")
            End Get
        End Property

        ''' <summary>Host name of the server.</summary>
        Public ReadOnly Property Server As String
            Get
                Return TELTANORClass.SessionValue("Server")
            End Get
        End Property

        Public Sub SendCommand(ByVal task As ServerTaskInfo, ByVal cmd As ServerCommandInfo)
            Dim replies As List(Of StandIn.Message) = StandIn.BackEnd.Request(task.Task_Module, cmd.Command, cmd.CommandOption, cmd.Level, cmd.UpdateFlag, cmd.Data)
            ' One post for the whole reply: a wait loop that ends on the data message must not run
            ' on before the terminal message of the same reply has been handled.
            TELTANORGlobal.Post(Sub()
                                    For Each msg As StandIn.Message In replies
                                        ' A request the back end doesn't know times out even when its reply upsets the handler.
                                        Try
                                            Deliver(msg)
                                        Finally
                                            If msg.Timeout Then TimedOut()
                                        End Try
                                    Next
                                End Sub)
        End Sub

        Public Sub SendCommand(ByVal cmd As ServerCommandInfo)
            SendCommand(cmd.Task, cmd)
        End Sub

        ''' <summary>Hands one reply message to the registered socket callback.</summary>
        Private Sub Deliver(ByVal msg As StandIn.Message)
            Dim cb As Object = TELTANORGlobal.SocketCallBack
            If cb Is Nothing Then Exit Sub
            Dim mh As New MessageHeaderNET
            mh.strCmd = msg.Cmd
            mh.strOption = msg.Opt
            mh.strStatus = msg.Status
            mh.strRec_Size = msg.RecSize
            mh.strNum_Recs = msg.NumRecs
            cb.ProcessCommand(Me, mh, msg.Info, CType(CInt(Val(msg.Status)), ServerRequestStatus))
        End Sub

        Private Sub TimedOut()
            Dim cb As Object = TELTANORGlobal.SocketCallBack
            If cb IsNot Nothing Then cb.ServerTimeout(Me)
        End Sub

    End Class

End Namespace

Namespace QSSNETBase

    ''' <summary>The same proxy under the root name some helpers take ByRef.</summary>
    Public Class TELTANORSocketProxy
        Inherits TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    End Class

End Namespace
