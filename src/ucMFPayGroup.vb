''' <summary>
''' Up to 10 boxes for pay group codes of 1 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFPayGroup
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(1, "Pay Group:", "pay group")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCPayGroup = Me
    End Sub
End Class
