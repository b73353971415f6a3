Option Strict Off

''' <summary>
''' Server-status callback (registered with TELTANORGlobal.RegisterClientServerStatusCallBack):
''' passes the progress of a server job on to the status bar handlers. VB allows no method with
''' the name of an event, so the framework calls the On* methods, which raise the events.
''' </summary>
Public Class MyServerStatusCallBack

    Public Event StartProgress(ByVal sender As Object)
    Public Event Progress(ByVal sender As Object, ByVal progress As Integer, ByVal MSG As String)
    Public Event CloseProgress(ByVal sender As Object)

    Public Sub OnStartProgress(ByVal sender As Object)
        RaiseEvent StartProgress(sender)
    End Sub

    Public Sub OnProgress(ByVal sender As Object, ByVal progress As Integer, ByVal MSG As String)
        RaiseEvent Progress(sender, progress, MSG)
    End Sub

    Public Sub OnCloseProgress(ByVal sender As Object)
        RaiseEvent CloseProgress(sender)
    End Sub

End Class
