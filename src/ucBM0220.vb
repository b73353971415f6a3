' Declares the designer half of a Windows Forms user control: the constructor builds the child
' controls through InitializeComponent, and Dispose releases the designer's component container
' before handing off to the base class. The WithEvents fields hold the text boxes, buttons and
' labels, so event handlers can attach to them with Handles clauses. Three plain fields keep
' per-instance state: a source string, two Boolean flags and a retrieve string that other code in
' the assembly can read.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Shared
Imports TELTANORSystem.Base
Imports TELTANORSystem.Security
Imports TELTANORSystem.Databases
Imports System.ComponentModel
Imports TELTANORSystem.GUI.UpdatePanelObjects
Imports TELTANORSystem.RestClients

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBM0220
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent must run before anything touches the control fields below, because none
    ''' of them has an initializer and each stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The guard covers a container that was never created. When disposing is False the call
        ' comes from finalization, and managed objects must not be touched on that path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the control's window handle and its child controls
        ' are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field rebinds its Handles-clause handlers when it is reassigned. The text
    ''' boxes come in numbered runs: RC 1 to 3, BU 1 to 5, Plan and Level 1 to 5, DependentCode 1 to
    ''' 10, plus PlanFrom and PlanTo.
    ''' </summary>
    Friend WithEvents qtxtRC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel42 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanRange As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnLevelCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnDependentCode As System.Windows.Forms.Button
    Friend WithEvents qtxtDependentCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDependentCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' Dim at class level makes this field Private. It has no initializer, so it is Nothing until
    ''' code assigns it, and callers must allow for that.
    ''' </summary>
    Dim source As String
#Region "Form Variables"
    ''' <summary>
    ''' Both flags start False on every new instance and are Private because they are declared with
    ''' Dim.
    ''' </summary>
    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False
    ''' <summary>
    ''' Friend gives code elsewhere in the assembly access to this field. Because it starts as a
    ''' non-Nothing string, calls such as Length or Trim work on it before anything else has been
    ''' assigned.
    ''' </summary>
    Friend retrieve As String = ""

#End Region

End Class
