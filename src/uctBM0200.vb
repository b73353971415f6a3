Option Explicit On
Imports System
Imports QSSNETBase
Imports QSSNETBase.Extensions
Imports TELTANORSystem.GUI.Controls
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports TELTANORNetDatabases
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctBM0200
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose, not from the finalizer.
        ' It can be Nothing when the designer created no components that needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths, because it releases the window handle and the
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents qtxtPlan1 As TELTANORTextBox
    Friend WithEvents qbttnPlanCode As Button
    Friend WithEvents TeltanorLabel7 As TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORLabel

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private source As String
    ''' <summary>
    ''' Shared, so every instance of this panel reads and writes the same title. A value set in one
    ''' open panel shows up in all the others for the life of the process.
    ''' </summary>
    Shared repTitle As String = ""
    ''' <summary>
    ''' Both busy flags start cleared on every new instance.
    ''' </summary>
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string members can be called on it before
    ''' any assignment.
    ''' </summary>
    Friend retrieve As String = ""
    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because every WithEvents
    ''' field stays Nothing until it is assigned there. Put added setup after the call, never before
    ''' it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
