''' <summary>
''' Declares the job script form class; its body adds no members.
''' </summary>
Public Class frmJobScript

End Class
