''' <summary>
''' Setup of the REST (WebAPI) client used by XPIR10.
''' </summary>
Public Class GlobalAPICalls

    ''' <summary>
    ''' Prepares the REST client's base address. The framework's REST client serves the requests
    ''' in-process, so there is no address to look up and the setup always succeeds.
    ''' </summary>
    Public Shared Function InitializeRestClientBaseUrl() As Boolean
        Return True
    End Function

End Class
