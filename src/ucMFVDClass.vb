''' <summary>
''' Up to 10 boxes for voluntary deduction classs of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFVDClass
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "VD Class:", "vd class")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCVDClass = Me
    End Sub
End Class
