' A designer-generated partial user control that declares a form with five deduction text boxes, a
' from/to deduction range with a button, and month and year from/to combo boxes, each paired with
' labels. The constructor runs InitializeComponent, and Dispose releases the components container
' before handing off to the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucDED620
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents declarations let Handles clauses in other parts of this partial class attach
    ''' to these controls' events.
    ''' </summary>
    Friend WithEvents qtxtDeduction5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel25 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel12 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtDeductionsTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeductionsFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel13 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qbttnDeductionsRange As System.Windows.Forms.Button
    Friend WithEvents qcmbMonthFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbMonthTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbYearFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbYearTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel9 As QSSSystem.GUI.Controls.QSSLabel

    Friend retrieve As String = ""
    ''' <summary>
    ''' Dim at class level makes these Private, and they start at zero until assigned.
    ''' </summary>
    Dim intDistDef As Integer
    Dim intYearFromDef As Integer
    Dim intYearToDef As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization. The null
        ' check covers a control that has no components container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the UserControl's own cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
