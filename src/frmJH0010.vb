' Designer-side part of a Windows Forms form class: a Dispose override that releases the component
' container before the base form, event-capable grid column fields, and private per-form and
' shared state fields.
Imports System.ComponentModel
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJH0010
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True) and only
            ' when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these columns' events.
    ''' </summary>
    Friend WithEvents FldSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDivider As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Justification As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RowChangedFlag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineLength As System.Windows.Forms.DataGridViewTextBoxColumn

    Private holdLDistrictName As String
    Private holdDistIndex As Integer

    Private intCurrentRow As Integer
    Private booFieldNumChanaged As Boolean
    Private booLoadingFormat As Boolean
    Private booRecordFound As Boolean

    Private strHoldFormatID As String
    Private booFormatIDRead As Boolean
    Private usersecJH0010 As String


    Private strHoldLineValue As String


    ''' <summary>
    ''' Shared fields hold one value for the class, seen by every open instance of this form.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    Private _SSManager As TELTANORStatusStripManager
    ''' <summary>
    ''' Only this field is created up front; _ReadDIFormat and the _SaveDFormat array start as
    ''' Nothing.
    ''' </summary>
    Private _SaveDIFormat As New PHST_M_DI_FORMAT
    Private _ReadDIFormat As PHST_M_DI_FORMAT
    Private _SaveDFormat() As PHST_D_FORMAT

End Class
