''' <summary>
''' Up to 10 boxes for system IDs of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFSystemID
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(2, "System ID:", "system id")
    End Sub

    ''' <summary>
    ''' The ten codes the presets read: those of the first Count boxes, then blanks.
    ''' </summary>
    Public Shadows Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        Dim values() As String = MyBase.GetValues(padvalues)
        ReDim Preserve values(9)
        For i As Integer = Count To 9
            values(i) = If(padvalues, Space(2), "")
        Next
        Return values
    End Function

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCSystemID = Me
    End Sub
End Class
