' Declares the designer-side half of a user control: the selection array, the load and mode flags
' that its other code shares, and the text boxes, money boxes, combo boxes, labels and button it
' hosts. The constructor runs InitializeComponent first, so every child control exists before any
' later setup reads or writes it. Dispose releases the component container and then the base
' control.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports RalviDor.frmDEDCs
Imports RalviDor.clsDEDCsSTD
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucDEDCSB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds ten entries, 0 through 9.
    ''' </summary>
    Friend SelectionFields(9) As SelFields_Struct
    ''' <summary>
    ''' Starting at 0 makes the first stored selection land in slot 0 of SelectionFields.
    ''' </summary>
    Private SelIdx As Integer = 0     'a counter for the index of the array

    'SCR 12727
    Private booLoadingFields As Boolean = False

    Private booScreenLoaded As Boolean = False

    'Audit 358-14
    Private _UsingDedScheds As Boolean
    ''' <summary>
    ''' Set explicitly to False here, while the other Boolean flags in this class take the same
    ''' False value by default.
    ''' </summary>
    Private _ChangingVolDed As Boolean = False
    Private _DistrictSelection As Boolean

    '.NET Defect 48220 
    Dim arrayDisName(1000) As String
    Dim intDefaultDistrict As Integer

    ''' <summary>
    ''' InitializeComponent must run before any code that touches the WithEvents controls, or those
    ''' fields are still Nothing.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base control is disposed even if disposing the
        ' container throws.
        Try
            ' Only an explicit dispose, with disposing True, touches the container, because during
            ' finalization other managed objects may already be collected.
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents qtxtCode05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVolDed As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcurLimitNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurEmployeeOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurBalanceNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurLimitOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurEmployeeNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurEmployerOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurEmployerNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurBalanceOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button
    Friend WithEvents qcurMaximumNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurMaximumOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcboMaximumOpt As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblMaximum As System.Windows.Forms.Label
    Friend WithEvents qcurMinimumNew As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcurMinimumOld As TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl
    Friend WithEvents qcboMinimumOpt As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblMinimum As System.Windows.Forms.Label
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
