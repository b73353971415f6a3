' A Windows Forms user control that declares its designer-built child controls: labels and combo
' boxes from the TELTANORSystem control library, ten combo boxes named qcmbSSNDi1 to qcmbSSNDi10,
' a checkbox, a label and a tooltip. The constructor builds these controls through
' InitializeComponent, and Dispose releases the component container before the base class cleans
' up. Outside the designer region the class keeps its own state: busy flags, security strings and
' five named DataTables.
Imports System.Data.SqlClient
Imports TELTANORSystem.GUI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl
#Region " Windows Forms Designer Generated Code "

    Public Sub New()
        ' After MyBase.New() returns, VB runs the field initializers, including the five
        ' DataTables, before InitializeComponent. Every WithEvents control field stays Nothing
        ' until InitializeComponent assigns it.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, as on a finalizer call, managed objects must not be touched.
        ' The null check covers a container that was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the child controls and the window handle are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses can bind to their events, and the
    ''' bindings follow whatever object is assigned to the field.
    ''' </summary>
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCancelledWarr As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPositionSummary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPayLineDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbAccountDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDeductionDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    ''' <summary>
    ''' The ten combo boxes are separate fields, not an array, so code must refer to each one by
    ''' name.
    ''' </summary>
    Friend WithEvents qcmbSSNDi10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblBoiler As System.Windows.Forms.Label
    Friend WithEvents qchkAdditionalData As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipManager As System.Windows.Forms.ToolTip

    Dim source As String
    Dim holdLDistrictName As String

#End Region
    Dim _IsSearching As Boolean = False  'True while system is auto searching based upon user definded fields
    Dim _IsProcessing As Boolean = False 'Should be set to true when a process is running and then set to False typcally in the RunUpdates - finished processing event of the rept template
    ''' <summary>
    ''' Friend makes retrieve visible across the assembly. It starts as "", while the other strings
    ''' start as Nothing.
    ''' </summary>
    Friend retrieve As String = ""
    ''' <summary>
    ''' These start as Nothing. VB's = operator treats Nothing as equal to "", so comparing one with
    ''' "" before it is set gives True.
    ''' </summary>
    Dim userSecPAY830SB As String
    Dim userSecAllowSummLevel As String
    Dim userSecAllowPayLineDetail As String
    Dim userSecAllowDeductionDetail As String
    Dim userSecAllowAccountDetail As String
    Dim userSecAllowPosSummary As String
    Dim dtSummaryLevel As New DataTable("dtSummaryLevel")
    Dim dtPayLineDetail As New DataTable("dtPayLineDetail")
    Dim dtDeductionDetail As New DataTable("dtDeductionDetail")
    Dim dtAccountDetail As New DataTable("dtAccountDetail")
    Dim dtPosSummary As New DataTable("dtPosSummary")
    Dim intdistrictdefault As Integer

End Class
