' Declares the per-instance state of a Windows Forms user control: two busy flags, a lookup
' string, an account object, unattached grid column objects and a DataSet of named drop-down
' tables. Field initializers run top to bottom before the constructor body, so every table exists
' before InitializeComponent runs. Dispose releases the component container and then always hands
' off to the base control.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports QSSNETBase.QSSNETBase
Imports QSSNETControls.QSSNETControls
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Base.Events
Partial Public Class ucPAY328
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""
    Friend internalAcctControl As New TELTANORAccountClass
    ''' <summary>
    ''' These column objects are created per instance but are not added to any grid here.
    ''' </summary>
    Private _LookupCol As New DataGridViewButtonColumn
    Private _AcctCol As New TELTANORAccountClassColumn
    Private _textCol1 As New DataGridViewTextBoxColumn
    Private _textCol2 As New DataGridViewTextBoxColumn
    Private _textCol3 As New DataGridViewTextBoxColumn
    Private _textCol4 As New DataGridViewTextBoxColumn
    Private _textCol5 As New DataGridViewTextBoxColumn
    Private _textCol6 As New DataGridViewTextBoxColumn
    Private _textCol7 As New DataGridViewTextBoxColumn
    ''' <summary>
    ''' Keep this above the table fields. VB runs field initializers in declaration order, so if it
    ''' moved below them it would still be Nothing when Tables.Add is called, and construction would
    ''' throw.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Tables.Add(name) creates an empty table with that name inside the DataSet and returns it, so
    ''' each field and the DataSet share one object. A repeated name would throw
    ''' DuplicateNameException, so every name below must stay distinct.
    ''' </summary>
    Private _dtIncludeCancelled As DataTable = _dsDropDownLists.Tables.Add("Include")
    Private _dtInterpret As DataTable = _dsDropDownLists.Tables.Add("Interpret")
    Private _dtIncludePR As DataTable = _dsDropDownLists.Tables.Add("IncludePR")
    Private _dtCaseSense As DataTable = _dsDropDownLists.Tables.Add("CaseSense")
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private _dtDetail As DataTable = _dsDropDownLists.Tables.Add("Detail")
    Private _dtBen1 As DataTable = _dsDropDownLists.Tables.Add("Ben1")
    Private _dtBen2 As DataTable = _dsDropDownLists.Tables.Add("Ben2")
    Private _dtBen3 As DataTable = _dsDropDownLists.Tables.Add("Ben3")
    Private _dtBen4 As DataTable = _dsDropDownLists.Tables.Add("Ben4")
    Private _dtBen5 As DataTable = _dsDropDownLists.Tables.Add("Ben5")
    Private _dtBen6 As DataTable = _dsDropDownLists.Tables.Add("Ben6")
    Private _dtBen7 As DataTable = _dsDropDownLists.Tables.Add("Ben7")
    Private _dtBen8 As DataTable = _dsDropDownLists.Tables.Add("Ben8")
    Private _dtBen9 As DataTable = _dsDropDownLists.Tables.Add("Ben9")
    Private _dtBen10 As DataTable = _dsDropDownLists.Tables.Add("Ben10")
    Private _dtBen11 As DataTable = _dsDropDownLists.Tables.Add("Ben11")
    Private _dtBen12 As DataTable = _dsDropDownLists.Tables.Add("Ben12")
    Private _dtBen13 As DataTable = _dsDropDownLists.Tables.Add("Ben13")
    Private _dtBen14 As DataTable = _dsDropDownLists.Tables.Add("Ben14")
    Private _dtBen15 As DataTable = _dsDropDownLists.Tables.Add("Ben15")
    Private _dtBen16 As DataTable = _dsDropDownLists.Tables.Add("Ben16")
    Private _dtBen17 As DataTable = _dsDropDownLists.Tables.Add("Ben17")
    Private _dtBen18 As DataTable = _dsDropDownLists.Tables.Add("Ben18")
    Private _dtBen19 As DataTable = _dsDropDownLists.Tables.Add("Ben19")
    Private _dtBen20 As DataTable = _dsDropDownLists.Tables.Add("Ben20")
    Private _dtBen21 As DataTable = _dsDropDownLists.Tables.Add("Ben21")
    Private _dtBen22 As DataTable = _dsDropDownLists.Tables.Add("Ben22")
    Private _dtBen23 As DataTable = _dsDropDownLists.Tables.Add("Ben23")
    Private _dtBen24 As DataTable = _dsDropDownLists.Tables.Add("Ben24")
    Private _dtCLSize As DataTable = _dsDropDownLists.Tables.Add("CLSize")
    Private _dtCLSlot As DataTable = _dsDropDownLists.Tables.Add("CLSlot")

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base UserControl is disposed even if releasing the components
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be gone, so only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
