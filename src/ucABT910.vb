' Declares the designer-managed half of a Windows Forms user control: twenty text boxes in two
' numbered series, labels, start and end date pickers, and a mode combo box, plus private state
' for day strings, user security values and a mode table. The constructor calls
' InitializeComponent before anything else runs. Dispose releases the component container first
' and then hands off to the base control.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Base
Imports TELTANORSystem.Login
Imports TELTANORSystem.Print
Imports TELTANORSystem.Shared
Imports TELTANORSystem.Security
Imports TELTANORSystem.Dialogs
Imports TELTANORSystem.Authentication

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucABT910
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the assembly reach these boxes, and WithEvents lets Handles
    ''' clauses attach to their events; the C series and N series each count down from 9 to 0.
    ''' </summary>
    Friend WithEvents qtxtBxC9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxC0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxN0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblABTTFR As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' qdateStart and qdateEnd are separate pickers, and nothing shown here checks that the start
    ''' comes before the end.
    ''' </summary>
    Friend WithEvents qdateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label

    Private currentHrDay As String
    Private newHrDay As String
    ''' <summary>
    ''' Starts at 10 and is Friend, so other code in the assembly can change it after construction.
    ''' </summary>
    Friend CurrentBucketSize As Int32 = 10

    Private usersecABTTFR As String
    Private usersecABT910 As String
    ''' <summary>
    ''' Created with the control and named "dtMode"; it holds no columns or rows until something
    ''' fills it.
    ''' </summary>
    Private dtMode As New DataTable("dtMode")

    ''' <summary>
    ''' Every control field starts as Nothing, so InitializeComponent must run before any code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can still be Nothing, so it is checked before use; on a finalizer call
        ' (disposing False) only the base cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base control releases its own resources whether or not components
        ' existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
