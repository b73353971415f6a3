' Holds the constructor, disposal logic and shared field state of this partial user control. Field
' initializers build the grid columns, lookup tables and dataset before the constructor body calls
' InitializeComponent, so they exist by the time it runs. Disposal frees the components container
' only when called with disposing True, then passes the call to the base control.
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucACA100
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

  <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the components container throws.
        Try
            ' When disposing is False, only the base class cleanup runs.
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer


#End Region

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Private internalAcctControl As TELTANORAccountClass = New TELTANORAccountClass
    Private _LookupCol As New System.Windows.Forms.DataGridViewButtonColumn()

    Private _AcctCol As New TELTANORAccountClassColumn()

    ' Build a dataset table called DropDownList
    Private _dsDropDownLists As DataSet = New DataSet("DropDownList")
    ''' <summary>
    ''' Tables.Add(name) creates each table inside the DropDownList dataset, so these two belong to
    ''' it.
    ''' </summary>
    Friend _dtFieldData As DataTable = _dsDropDownLists.Tables.Add("FieldData")
    Friend _dtPayType As DataTable = _dsDropDownLists.Tables.Add("PayType")
    ''' <summary>
    ''' These eleven tables, like dtClass below, are not added to the dataset; each stands alone.
    ''' </summary>
    Private dtClassType1 As DataTable = New DataTable("dtClassType1")
    Private dtClassType2 As DataTable = New DataTable("dtClassType2")
    Private dtClassType3 As DataTable = New DataTable("dtClassType3")
    Private dtClassType4 As DataTable = New DataTable("dtClassType4")
    Private dtClassType5 As DataTable = New DataTable("dtClassType5")
    Private dtClassType6 As DataTable = New DataTable("dtClassType6")
    Private dtClassType7 As DataTable = New DataTable("dtClassType7")
    Private dtClassType8 As DataTable = New DataTable("dtClassType8")
    Private dtClassType9 As DataTable = New DataTable("dtClassType9")
    Private dtClassType10 As DataTable = New DataTable("dtClassType10")
    Private dtHonorClass As DataTable = New DataTable("dtHonorClass")

    Private _textCol1 As New DataGridViewTextBoxColumn()
    Private _textCol2 As New DataGridViewTextBoxColumn()
    Private _textCol3 As New DataGridViewTextBoxColumn()
    Private _textCol4 As New DataGridViewTextBoxColumn()
    Private _textCol5 As New DataGridViewTextBoxColumn()
    Private _textCol6 As New DataGridViewTextBoxColumn()
    Private _textCol7 As New DataGridViewTextBoxColumn()

    Private dtClass As DataTable = New DataTable("dtClass")
End Class
