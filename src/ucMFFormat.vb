''' <summary>
''' Up to 10 boxes for format IDs of 6 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFFormat
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(6, "Format:", "format")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCFormat = Me
    End Sub
End Class
