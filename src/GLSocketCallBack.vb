Option Strict Off
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy

''' <summary>
''' Socket callback of the GL side: hands every reply message to the NotifyProcessCommand handlers.
''' </summary>
Public Class GLSocketCallBack

    Public Event NotifyProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)

    Public Sub ProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RaiseEvent NotifyProcessCommand(sender, MH, strInfo, ServerReqStatus)
    End Sub

End Class
