Option Strict Off
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy

''' <summary>
''' Receives every reply message of the HR socket (registered with TELTANORGlobal.RegisterSocketCallBack)
''' and hands it on to the handlers attached to its events. With CACHE_RECORDS the data messages are
''' kept in Records until the next ResetRecords.
''' </summary>
Public Class HRSocketCallBack

    Public Enum CACHING_MODE
        CACHE_RECORDS
        NO_CACHING
    End Enum

    Public Event NotifyProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
    Public Event NotifyReceiveComplete(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
    Public Event NotifyServerTimeout(ByVal sender As Object)

    Private _Caching As CACHING_MODE = CACHING_MODE.NO_CACHING
    Private _Records() As String = {Nothing}

    Public Property Caching() As CACHING_MODE
        Get
            Return _Caching
        End Get
        Set(ByVal value As CACHING_MODE)
            _Caching = value
        End Set
    End Property

    ''' <summary>
    ''' The data messages cached since the last ResetRecords; {Nothing} when none came.
    ''' </summary>
    Public ReadOnly Property Records() As String()
        Get
            Return _Records
        End Get
    End Property

    Public Sub ResetRecords()
        _Records = New String() {Nothing}
    End Sub

    ''' <summary>
    ''' Called by the socket proxy for every reply message. Data is cached before the events are
    ''' raised, so handlers that read Records on the terminal message see all of it.
    ''' </summary>
    Public Sub ProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        If _Caching = CACHING_MODE.CACHE_RECORDS AndAlso ServerReqStatus = ServerRequestStatus.ReturnData Then
            If _Records Is Nothing OrElse (_Records.Length = 1 AndAlso _Records(0) Is Nothing) Then
                _Records = New String() {strInfo}
            Else
                ReDim Preserve _Records(_Records.Length)
                _Records(_Records.Length - 1) = strInfo
            End If
        End If

        RaiseEvent NotifyProcessCommand(sender, MH, strInfo, ServerReqStatus)

        If ServerReqStatus = ServerRequestStatus.ReturnComplete OrElse ServerReqStatus = ServerRequestStatus.RequestFailed Then
            RaiseEvent NotifyReceiveComplete(sender, MH, strInfo, ServerReqStatus)
        End If
    End Sub

    ''' <summary>
    ''' Called by the socket proxy when the server gave no answer to a request.
    ''' </summary>
    Public Sub ServerTimeout(ByVal sender As Object)
        RaiseEvent NotifyServerTimeout(sender)
    End Sub

End Class
