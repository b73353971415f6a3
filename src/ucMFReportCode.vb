''' <summary>
''' Up to 10 boxes for report codes of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFReportCode
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "Report Code:", "report code")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCReportCode = Me
    End Sub
End Class
