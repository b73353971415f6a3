Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reply to Submit. Each data message is one line of the job script the server built; the end
    ''' message carries the job number (03) or the reason the job was refused (04), shown in the
    ''' status bar, and ends Submit's wait.
    ''' </summary>
    Private Sub ProcessReport(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        Select Case MH.strStatus
            Case "02"
                ' The slot at the upper bound is never shown by View Job Script, so the array is
                ' kept one longer than the lines it holds.
                ReDim Preserve holdJobScript(intJobScriptEntries + 1)
                holdJobScript(intJobScriptEntries) = strInfo & vbCrLf
                intJobScriptEntries += 1
            Case "03", "04"
                ReDim Preserve holdJobScript(intJobScriptEntries)
                RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessReport
                RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
                DisplayMsg(strInfo.Trim)
                _IsProcessing = False
                _IsSearching = False
        End Select
    End Sub

    ''' <summary>
    ''' No answer from the server: the request is dropped and the wait ends.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessReport
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("The server did not answer the request")
        _IsProcessing = False
        _IsSearching = False
    End Sub

    ''' <summary>
    ''' No answer to the payroll number check: the range counts as not verified.
    ''' </summary>
    Private Sub HandleTimeoutFiles(ByVal sender As Object)
        RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessPayrolls
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutFiles
        booPayrollInvalid = True
        DisplayMsg("The server did not answer the request")
        _IsProcessing = False
        _IsSearching = False
    End Sub

End Class
