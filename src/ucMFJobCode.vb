''' <summary>
''' Up to 10 boxes for job codes of 6 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFJobCode
    Inherits ucMFCodeBoxes

    Public Sub New()
        MyBase.New(6, "Job Code:", "job code")
    End Sub

    ''' <summary>
    ''' The caption shown before the boxes.
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.Category("Custom")>
    Public Property Title() As String
        Get
            Return lblEmployer.Text
        End Get
        Set(ByVal value As String)
            lblEmployer.Text = value
        End Set
    End Property

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCJobCode = Me
    End Sub
End Class
