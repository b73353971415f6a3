''' <summary>
''' Up to 10 boxes for position codes of 6 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFPositions
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(6, "Positions:", "positions")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCPositions = Me
    End Sub
End Class
