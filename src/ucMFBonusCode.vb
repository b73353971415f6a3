''' <summary>
''' Up to 10 boxes for bonus codes of 6 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFBonusCode
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(6, "Bonus Code:", "bonus code")
    End Sub

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCBonusCode = Me
    End Sub
End Class
