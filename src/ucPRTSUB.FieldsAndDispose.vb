' Holds this user control's per-instance state (search and processing flags, grid column objects
' and a DataSet of four named tables built as the fields initialize) and releases designer
' components when it is disposed.
Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

#Region "Class Variables"
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private internalAcctControl As TELTANORSystem.GUI.Controls.TELTANORAccountClass = New TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Private _LookupCol As DataGridViewButtonColumn = New DataGridViewButtonColumn
    Private _AcctCol As TELTANORSystem.GUI.Controls.TELTANORAccountClassColumn = New TELTANORSystem.GUI.Controls.TELTANORAccountClassColumn

    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Each Tables.Add creates the table inside _dsDropDownLists, so that DataSet must be declared
    ''' above these fields, since field initializers run in declaration order.
    ''' </summary>
    Private _dtSigns1 As DataTable = _dsDropDownLists.Tables.Add("Signs1")
    Private _dtSigns2 As DataTable = _dsDropDownLists.Tables.Add("Signs2")
    Friend _dtFieldData As DataTable = _dsDropDownLists.Tables.Add("FieldData")
    Friend _dtPayType As DataTable = _dsDropDownLists.Tables.Add("PayType")
    ''' <summary>
    ''' Unlike the four tables above, this one is not added to the DataSet.
    ''' </summary>
    Private _dtBuildPayLines As New DataTable("_dtBuildPayLines")

    ''' <summary>
    ''' With As New, each of the seven names gets its own column instance.
    ''' </summary>
    Private _textCol1, _textCol2, _textCol3, _textCol4, _textCol5, _textCol6, _textCol7 As New DataGridViewTextBoxColumn
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose; the Finally still runs the base
            ' disposal if this throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
