' Declares the designer half of a Windows Forms user control that holds work calendar and pay
' schedule text boxes, five masked SSN boxes with a mask combo box and labels, a contract combo
' box, an effective date picker and a back address check box. Every control is a WithEvents field,
' so handlers in the partial class can attach through Handles clauses. The constructor runs
' InitializeComponent first, and Dispose releases the components container before deferring to the
' base UserControl.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPCN300EG
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents qtxtWorkCal7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' The pay schedule boxes are declared out of numeric order, so field order here says nothing
    ''' about their layout or tab order. Reassigning a WithEvents field moves its Handles bindings
    ''' to the new instance.
    ''' </summary>
    Friend WithEvents qtxtPaySched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPaySchedule As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPaySched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' These standard MaskedTextBox fields are separate from the custom text boxes above. Any mask
    ''' change must be applied to all five.
    ''' </summary>
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbNewContract As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qdtpEffective As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qchkBackAddress As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Both strings start empty rather than Nothing, so string comparisons on them work before
    ''' anything assigns a value.
    ''' </summary>
    Friend retrieve As String = ""
    Private _LookupType As String = ""

    ''' <summary>
    ''' Code that touches the declared controls should run only after InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base Dispose still runs if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose call, where disposing is
            ' True, and only when the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
