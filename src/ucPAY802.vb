' Holds the designer-managed half of a Windows Forms user control: seven text box fields, the
' component container, a few private state fields, and a Dispose override that frees the container
' before the base control cleans up.
Imports System.Windows.Forms
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Controls
Imports TELTANORSystem.Utilities
Imports QSSNETControls.QSSNETControls
Imports QSSNETBase.QSSNETBaseClasses
Imports QSSNETShared.QSSNETSharedClasses
Imports TELTANORNetDatabases.TELTANORNetDatabases
Imports AdoDbTypes


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Dim source As String
    Dim holdLDistrictName As String '''Local district name

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Friend retrieve As String = ""
    Private intDistDef As Integer

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container may be Nothing, and its parts are released only on an explicit
            ' Dispose, not during finalization when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base cleanup still runs even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these boxes through Handles clauses.
    ''' </summary>
    Friend WithEvents qtxtSSN7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN1 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
