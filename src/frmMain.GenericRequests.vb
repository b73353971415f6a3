Partial Public Class frmMain

    ''' <summary>
    ''' The framework's request helpers under the name frmMain's code calls them by; nested here so
    ''' that Generic stays the collections namespace in the other files.
    ''' </summary>
    Private Class Generic
        Inherits TELTANORSystem.TELTANORNetBase.ProgramRequests
    End Class

End Class
