Imports TELTANORSystem.Base.Classes
Imports TELTANORSystem.Base.Enumerations
Imports TELTANORSystem.Base.Service
Imports TELTANORSystem.Context
Imports TELTANORSystem.Database.VBClasses
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Helpers
Imports TELTANORSystem.GUI.Services
Imports TELTANORSystem.HR.Domain

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private source As String

    ''' <summary>
    ''' Both flags start False, so a new form begins neither searching nor processing.
    ''' </summary>
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' field stays Nothing until it is assigned there and Handles clauses only attach at that
    ''' point.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A false disposing means the call came from the finalizer, where other managed objects
        ' may already be gone, so components is only disposed on an explicit Dispose. It stays
        ' Nothing when the designer added no components that need disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths so the form releases its window handle and child
        ' controls even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
