' Declares part of a Windows form: designer disposal, three toolbar and menu controls, and state
' fields. Many flags, strings and the socket proxy are Shared, so every open instance of the form
' reads and changes the same values.
Imports TELTANORNetRestClients
Imports TELTANORSystem.GUI.Controls
Imports System.Data.SqlClient
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORNetDatabases.GeoAccess
Imports TELTANORSystem.GUI
Imports System.Runtime.InteropServices
Imports TELTANORSystem.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, when disposing is True; the
            ' Nothing check covers a form to which the designer added no components.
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
    ''' WithEvents lets Handles clauses bind to this control's events.
    ''' </summary>
    Friend WithEvents tlStrpBttnCopyRules As ToolStripButton
    Friend WithEvents tsmPrintGrid As ToolStripMenuItem
    Friend WithEvents tsbGridoutput As ToolStripButton

#Region "Private Constants"
    Private intTotalRowsSent As Integer

    Private usersecPRD010 As String
#End Region

    'Data Tables to store already populated Combo Boxes to avoid repopulating Data

#Region "Private Members"
    ''' <summary>
    ''' Shared, so one proxy serves all instances of this form rather than one per window.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    Private Shared _UpdateFailed As Boolean

    'VBDT-25 add
    Private Shared _DeleteFailedReason As String
    ''' <summary>
    ''' Per-instance, unlike the Shared flags around it.
    ''' </summary>
    Private _IsDirty As Boolean
    Private _SSManager As TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager
    Public Event RowChanged As System.Data.DataRowChangeEventHandler
    Private Shared _GroupEditFailed As Boolean
    Private Shared _GroupEditFailedWarning As Boolean
    Private Shared _GroupWarningGiven As Boolean
    Private Shared _UserEditFailed As Boolean
    Private Shared _UserEditFailedWarning As Boolean
    Private Shared _UserWarningGiven As Boolean
    Private Shared _GroupFailed As String
    Private Shared _GroupWarning As String
    Private Shared _EnvironmentWarning As Boolean
    'VBDT-25 end
#End Region 'VBDT-25 add

#Region "Class Variables"
    Private strCurrentID As String
    Private strCurrentIDRS As String
    Private strCurrentProgramRS As String
    Private strCurrentTab As String
#End Region

End Class
