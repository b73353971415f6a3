''' <summary>
''' Up to 20 boxes for pay locations of 4 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFWorkLocation
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(4, "Pay Location:", "pay location", 20)
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCWorkLocation = Me
    End Sub
End Class
