''' <summary>
''' Up to 10 boxes for control group codes of 4 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFControlGroup
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(4, "Control Group:", "control group")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCControlGroup = Me
    End Sub
End Class
