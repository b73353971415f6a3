''' <summary>
''' Up to 10 boxes for salary schedule codes of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFSalarySchedule
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "Salary Schedule:", "salary schedule")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCSalarySchedule = Me
    End Sub
End Class
