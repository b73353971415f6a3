' Partial user control whose code here declares its child controls and private state and manages
' its own cleanup. The controls are text boxes for business units, plans, plan range, levels and
' package codes, with buttons, labels and a combo box. The constructor runs InitializeComponent
' before any field is used, and Dispose releases the components container before the base control
' tears itself down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBM0260
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization, so
        ' the managed container is touched only then. The Nothing check covers a control that
        ' never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the control's own handle and children are released
        ' even when there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to these controls' events. Friend scope
    ''' also lets other code in the same assembly read or change them.
    ''' </summary>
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
    Friend WithEvents qbttnPackageCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPosted As TELTANORSystem.GUI.Controls.TELTANORComboBox

    ''' <summary>
    ''' The three fields that follow are private per-instance state shared by the class's methods.
    ''' Both flags start as False.
    ''' </summary>
    Private source As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    ''' <summary>
    ''' Starting as an empty string rather than Nothing means string operations on it before any
    ''' assignment do not throw.
    ''' </summary>
    Friend retrieve As String = ""

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents field above is Nothing
    ''' and any access to it would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
