' Partial designer-side part of a user control that declares its child labels, buttons, combo
' boxes, date picker and tab control as WithEvents fields, so event handlers in this class can
' attach to them with Handles clauses. The constructor runs InitializeComponent before any other
' setup. Three plain fields hold a source string, two busy flags and a retrieve string. Dispose
' releases the components container before handing off to the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBM0210
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields are Nothing until assigned; any Handles clause bound to one attaches only
    ''' once the field receives a control instance.
    ''' </summary>
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnLevelCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents qbttnPlanCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintDependents As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPosted As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintTotals As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdatePlanCutoff As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    ''' <summary>
    ''' Only non-visual-text control of its kind declared here; it hosts tab pages, so controls
    ''' placed on those pages are parented to it rather than directly to this user control.
    ''' </summary>
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Class-level Dim is Private and has no initializer, so source is Nothing until something
    ''' assigns it.
    ''' </summary>
    Dim source As String
    ''' <summary>
    ''' Both flags start False and, being Private, can only be changed by code inside this class.
    ''' </summary>
    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False
    ''' <summary>
    ''' Friend lets other code in the same assembly read or set retrieve; unlike source it is
    ''' initialised, so it is never Nothing before first assignment.
    ''' </summary>
    Friend retrieve As String = ""

    ''' <summary>
    ''' InitializeComponent must come first so the declared control fields exist before any later
    ''' initialisation touches them.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call; the Nothing check skips the
        ' container when it was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs unconditionally so the base UserControl still releases its own resources even when
        ' disposing is False.
        MyBase.Dispose(disposing)
    End Sub
End Class
