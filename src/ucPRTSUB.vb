' Declares the designer-managed controls and the class-level fields of the ucPRTSUB user control.
' The controls are labels, two group boxes, a combo box, text boxes for the PRTSUB, PRT030 and
' PRT300 values, and a second pair of text boxes for changed PRT030 and PRT300 values. The
' remaining fields hold lookup constants, a default account string, one user-security string per
' field, counters and grid column indexes.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Database
Imports TELTANORNetDatabases.TELTANORDatabase
Imports TELTANORNetDatabases.TELTANORDatabaseConnection
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Drawing.SystemIcons


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach to each control with Handles clauses,
    ''' and Friend access exposes the controls to the rest of the assembly.
    ''' </summary>
    Friend WithEvents TeltanorLabel45 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel46 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel47 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel48 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel49 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents grpboxChangeUsersec As System.Windows.Forms.GroupBox
    Friend WithEvents txtChangePRT300 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtChangePRT030 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPRT300 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtPRT030 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtPRTSUB As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBuildPayLines As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel52 As TELTANORSystem.GUI.Controls.TELTANORLabel

    Private source As String
    ''' <summary>
    ''' CAccountLookup (0) and CAccount (1) are distinct compile-time codes; a class-level Const
    ''' with no modifier is Private.
    ''' </summary>
    Const CAccountLookup As Integer = 0
    Const CAccount As Integer = 1
    Private _strDefaultAcct As String
#Region "Field Length Variables"
#End Region
    Private holdLDistrictName As String
    ''' <summary>
    ''' There is one Friend security string per field (PRTSUB, PRT030, PRT300), so any code in the
    ''' assembly can read or set them.
    ''' </summary>
    Friend _usersecPRTSUB As String
    Friend _usersecPRT030 As String
    Friend _usersecPRT300 As String
    ''' <summary>
    ''' A class-level Dim is Private, the same as the fields declared below it.
    ''' </summary>
    Dim _strCallType As String 'F for Find or S for Select button
    Private _intFilesFound As Integer
    Private _intRowCount As Integer
    Private _intColCount As Integer
    Private _intholdlogongdistpos As Integer
    'Column positions in the datagrid
    Public Const _NameColumn As Integer = 1
    ''' <summary>
    ''' The original column is 2 and the changed column is 4, so column 3 sits between them with no
    ''' constant of its own here.
    ''' </summary>
    Public Const _OriginalColumn As Integer = 2
    Public Const _ChangedColumn As Integer = 4
End Class
