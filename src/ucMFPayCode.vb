''' <summary>
''' Up to 10 boxes for pay codes of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFPayCode
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "Pay Code:", "pay code")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCPayCode = Me
    End Sub
End Class
