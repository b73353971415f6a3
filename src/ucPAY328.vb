' Declares the controls and member fields of a Windows Forms user control whose layout is laid out
' in the designer. The controls are a grid inside a group box, ten masked text boxes with ten
' matching combo boxes, and text boxes, combo boxes, labels, buttons and a check box for search
' and history options. Every control field is Friend WithEvents, so methods with Handles clauses
' stay attached to whatever control the field holds. The private fields below keep counts, an
' account default and a call type as state shared across the class.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports QSSNETBaseClasses.Desktop
Imports QSSNETBaseClasses
Imports QSSNETBaseClasses.BaseReportNET
Imports QSSNETBaseClasses.DatabaseFunctionsNET
Imports QSSNETBaseClasses.CustomClasses
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI
Imports TELTANORSystem
Imports TELTANORNetRestClients
Imports TELTANORNetDatabases
Imports System.xml
Imports System.Drawing
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPAY328
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both benefit combo boxes are typed as the custom TELTANOR combo box rather than the standard
    ''' WinForms one, so they expose that class's members.
    ''' </summary>
    Friend WithEvents qcmbBenefit24 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBenefit4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new grid to it moves every Handles-based
    ''' handler from the old grid to the new one.
    ''' </summary>
    Friend WithEvents grdMain As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qcmbSSNDi5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    ''' <summary>
    ''' The SSNDi combo boxes and the mskSSN text boxes share the numbers 1 to 10. They are declared
    ''' from 5 down to 1 and from 10 down to 6, but field order has no effect on behavior.
    ''' </summary>
    Friend WithEvents qcmbSSNDi1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtHistoryFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistoryTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbIncludeTransfers As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtSearchOn As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCaseSense As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbCLSlot As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbCLSize As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnListFiles As System.Windows.Forms.Button
    ''' <summary>
    ''' Two standard WinForms buttons sit among the custom controls. They raise the standard Click
    ''' event.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents qchkRepeatEmpName As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcmbSSNDi10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents mskSSN10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN6 As System.Windows.Forms.MaskedTextBox

#Region "Member Variable Declaration"

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so this field is visible only inside this
    ''' class. Like the other string fields, it starts as Nothing.
    ''' </summary>
    Dim source As String

    Private _strDefaultAcct As String

    ''' <summary>
    ''' Two private constants with the distinct values 0 and 1. They are fixed at compile time and
    ''' are visible only inside this class.
    ''' </summary>
    Private Const CAccountLookup As Integer = 0
    Private Const CAccount As Integer = 1
    Private holdLDistrictName As String
    ''' <summary>
    ''' The integer fields start at 0 and the Boolean at False until code assigns them.
    ''' </summary>
    Private _intFilesFound As Integer
    Private _booFilesFound112 As Boolean
    Private _intRowCount As Integer
    Private _intColCount As Integer
    Private _strCallType As String

#End Region

#Region "Properties"

#End Region

    'usersecBNRQST is the override variable for BANR Requestable
    Friend usersecBNRQST As String
    ''' <summary>
    ''' Declared with Dim, so this field is Private to the class and starts at 0.
    ''' </summary>
    Dim intLogonDist As Integer

End Class
