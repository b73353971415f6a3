''' <summary>
''' Up to 10 boxes for bargaining unit codes of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFBargainingUnit
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "Bargaining Unit:", "bargaining unit")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCBargUnit = Me
    End Sub
End Class
