<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucABT500
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All four tables hang off this one DataSet, so it must be declared before them: field
    ''' initializers run in declaration order, and a table field placed above it would see Nothing.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Tables.Add creates the named table, adds it to the set and returns it. A second table with
    ''' the same name would throw, so each of these names must stay distinct.
    ''' </summary>
    Private _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    Private _dtSortOption As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private _dtIncludeLG As DataTable = _dsDropDownLists.Tables.Add("LG")
    Private _dtIncludeAR As DataTable = _dsDropDownLists.Tables.Add("AR")

    ''' <summary>
    ''' The table fields are already filled before this body runs. The control fields stay Nothing
    ''' until InitializeComponent returns, so any setup that touches them must follow that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched. AndAlso skips the Dispose call when no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so that the base control still releases its handle even if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
