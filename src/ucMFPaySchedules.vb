''' <summary>
''' Up to 10 boxes for pay schedule codes of 6 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFPaySchedules
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(6, "Pay Schedule:", "pay schedule")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCPaySchedules = Me
    End Sub
End Class
