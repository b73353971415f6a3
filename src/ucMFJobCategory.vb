''' <summary>
''' Up to 10 boxes for job category codes of 4 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFJobCategory
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(4, "Job Category:", "job category")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCJobCategory = Me
    End Sub
End Class
