''' <summary>
''' Up to 20 boxes for voluntary deduction numbers of 4 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFVolDed
    Inherits ucMFCodeBoxes

    Private _Range As Boolean

    Public Sub New()
        MyBase.New(4, "Vol Ded:", "deductions", 20)
    End Sub

    ''' <summary>
    ''' True when the boxes hold from/to pairs of deductions (box 1 to box 2, box 3 to box 4, ...).
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.Category("Custom"), System.ComponentModel.DefaultValue(False)>
    Public Property Range() As Boolean
        Get
            Return _Range
        End Get
        Set(ByVal value As Boolean)
            _Range = value
        End Set
    End Property

    Protected Overrides Sub JoinSelector(ByVal selector As frmMasterFileSelect)
        selector._UCVolDed = Me
    End Sub
End Class
