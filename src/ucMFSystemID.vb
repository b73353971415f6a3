''' <summary>
''' Up to 10 boxes for system IDs of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFSystemID
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "System ID:", "system id")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCSystemID = Me
    End Sub
End Class
