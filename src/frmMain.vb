' Holds the main form's fields in one part of a designer-generated partial class that inherits
' Form and implements ITerminator. The controls and the About menu item are WithEvents fields, so
' handlers elsewhere in the class can bind to their events with Handles clauses.
Option Explicit On
Option Strict On

Imports TELTANORSystem.TELTANORNetBase

Imports TELTANORSystem
Imports System.Data.SqlClient
Imports System.Threading
Imports System.ComponentModel

Imports TELTANORSystem.GUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements ITerminator

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' TELTANORTextBox and the other TELTANOR control types resolve through the
    ''' TELTANORSystem.GUI.Controls import. Removing that import breaks these declarations.
    ''' </summary>
    Friend WithEvents TeltanorTextBox1 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox2 As TELTANORTextBox
    Friend WithEvents TeltanorCheckBox1 As TELTANORCheckBox
    Friend WithEvents TeltanorCheckBox2 As TELTANORCheckBox
    Friend WithEvents TeltanorTextBox3 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox4 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox5 As TELTANORTextBox
    Friend WithEvents TeltanorDateTimePicker1 As TELTANORDateTimePicker2
    Friend WithEvents TeltanorDateTimePicker2 As TELTANORDateTimePicker2
    Friend WithEvents TeltanorTextBox6 As TELTANORTextBox
    Friend WithEvents TeltanorDateTimePicker3 As TELTANORDateTimePicker2
    Friend WithEvents TeltanorDateTimePicker4 As TELTANORDateTimePicker2
    Friend WithEvents TeltanorAccountClassEditingControl1 As TELTANORAccountClassEditingControl
    Friend WithEvents TeltanorTextBox7 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox8 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox9 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox10 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox11 As TELTANORTextBox
    Friend WithEvents TeltanorTextBox12 As TELTANORTextBox
    ''' <summary>
    ''' Every control field here is Friend, so any code in the same assembly can reach this grid
    ''' directly.
    ''' </summary>
    Friend WithEvents TeltanorGridNET1 As TELTANORGridNET
    Friend WithEvents tsmAbout As ToolStripMenuItem

    ''' <summary>
    ''' This private string starts as Nothing until something assigns it, so code that reads it must
    ''' allow for Nothing.
    ''' </summary>
    Private selectTree As String

    ''' <summary>
    ''' The three values run 0, 1, 2; as Const they are fixed at compile time and private to this
    ''' class by default.
    ''' </summary>
    Const TAB_SSN As Integer = 0
    Const TAB_EXTREF As Integer = 1
    Const TAB_NAME As Integer = 2

    ''' <summary>
    ''' Like selectTree, this private string starts as Nothing until something assigns it.
    ''' </summary>
    Private strObjFormat As String

    ''dataGrid objects
    Friend rowC As Integer

    ''HRX objects


End Class
