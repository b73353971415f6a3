' Designer-generated half of a Windows Forms user control: it declares the child controls and the
' control's working state, and its constructor builds the controls through InitializeComponent.
' Dispose releases the designer's component container before the base class disposes the rest.
Imports TELTANORSystem.GUI.CommonClass
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Shared
Imports System.Data.SqlClient
Imports TELTANORSystem
Imports TELTANORSystem.POP3Sys000
Imports TELTANORSystem.DBAccess.TELTANORSubs
Imports TELTANORSystem.DBAccess.UserSecurity
Imports TELTANORSystem.DBAccess.VendorsPopup

Imports TELTANORSystem.GUI.Library
Imports TELTANORSystem.Validate


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBMI010
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the explicit Dispose path frees the container, and components is Nothing when the
        ' designer added no components needing disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this class attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcbSelect As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlcMonthStart As TELTANORSystem.GUI.Controls.TELTANORLabel

    Dim userSecBMINVC As String = "  "
    Dim source As String

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' Declared without a size, so the array is Nothing until assigned and must be created before
    ''' indexing.
    ''' </summary>
    Dim MonthCycles() As MonthCyclesStruct


    ''' <summary>
    ''' Friend scope lets code elsewhere in the assembly read or set it, and it starts empty rather
    ''' than Nothing.
    ''' </summary>
    Friend retrieve As String = ""
    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so any setup touching
    ''' controls belongs after that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
