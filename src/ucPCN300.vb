<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPCN300
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so calling String members on it before
    ''' anything assigns a value does not throw a NullReferenceException.
    ''' </summary>
    Friend retrieve As String = ""

    ''' <summary>
    ''' InitializeComponent creates every control in the fields above, and until it returns they are
    ''' all Nothing. Any setup added to this constructor has to come after that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class disposal runs even if disposing the component
        ' container throws. Without it, the control's own handle and child controls could stay
        ' undisposed.
        Try
            ' disposing is False when the call comes from the finalizer, and other managed objects
            ' may already be finalized by then. So the container is only touched on an explicit
            ' Dispose. components stays Nothing when no component needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on both the explicit and the finalizer path, so the UserControl's own
            ' cleanup does not depend on the branch above.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
