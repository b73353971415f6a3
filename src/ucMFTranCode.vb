''' <summary>
''' Up to 10 boxes for transaction codes of 4 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFTranCode
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(4, "Tran Code:", "tran code")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCTranCode = Me
    End Sub
End Class
