' A designer-generated Windows Forms user control that declares its child controls as fields:
' three sets of ten numbered text boxes (SalSched, JobCode, PaySched), each set with a button
' named alongside it, plus labels, two check boxes, a caption text box and a further button. Every
' control field is declared WithEvents, so Handles clauses in any part of this partial class can
' attach to its events. The constructor calls InitializeComponent first, and Dispose releases the
' components container before passing control to the base class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPAF305
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel44 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel44 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcbUpdatePositionRecords As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcbReport As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    ''' <summary>
    ''' The numbered text boxes in each set are declared from 10 down to 1, so the numeric suffix,
    ''' not declaration order, tells them apart.
    ''' </summary>
    Friend WithEvents qtxtSalSched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel13 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSalSched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnSalarySchedule As System.Windows.Forms.Button
    Friend WithEvents qtxtJobCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnJobCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtPaySched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPaySchedule As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel15 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtbCaption As TELTANORSystem.GUI.Controls.TELTANORTextBox

    ''' <summary>
    ''' Friend makes this field visible across the assembly, not just inside the control. Its
    ''' initialiser runs before the constructor body, so reads at any point after construction get a
    ''' zero-length String instead of Nothing until something assigns it.
    ''' </summary>
    Friend retrieve As String = ""

    ''' <summary>
    ''' InitializeComponent must be the first call, because the WithEvents control fields hold
    ''' Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check covers the case where no container was ever created. When disposing is
        ' False, as on the finalizer path, managed objects are left untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whichever way the If goes, so the base UserControl always gets to clean up its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
