''' <summary>
''' Up to 10 boxes for screen IDs of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFScreens
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "Screen ID:", "screen")
    End Sub

    ''' <summary>
    ''' Screen IDs and the screen audit date go together: True when some screen ID is entered and
    ''' hasAuditDate is True, or when none is entered and hasAuditDate is False.
    ''' </summary>
    Public Function CheckValues(ByVal hasAuditDate As Boolean) As Boolean
        Dim anyEntered As Boolean = False
        For i As Integer = 1 To Count
            If CodeBox(i).Text.Trim <> "" Then anyEntered = True
        Next
        Return anyEntered = hasAuditDate
    End Function

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCScreen = Me
    End Sub
End Class
