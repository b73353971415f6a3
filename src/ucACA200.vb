' Declares the designer-managed half of a user control: the text boxes, labels and district combo
' box that make up its layout, plus a few pieces of state the control keeps. The constructor calls
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base class. The two flags, the held district values and the DataTable live for as long as
' the control instance does.
Imports TELTANORDatabases
Imports TELTANORDatabases.SharedDatabases
Imports TELTANORDatabases.StudentDatabases

Imports TELTANORSystem
Imports TELTANORSystem.GUI
Imports TELTANORFileUtility
Imports TELTANORBusinessObjects.Student
Imports TELTANORBusinessObjects.LogonOptions
Imports TELTANORBusinessObjects
Imports System.Data.SqlClient
Imports TELTANORBusinessObjects.SharedBusinessObjects
Imports TELTANORBusinessObjects.StudentBusinessObjects
Imports TELTANORBusinessObjects.StudentBusinessObjects.AttendanceBusinessObject

Imports QSSNETBase
Imports QSSNETControls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucACA200
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class still cleans up even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose and only when it was created;
            ' a finalizer call passes False and skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base UserControl releases its window handle and child controls here, so this
            ' call must stay last and unconditional.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents qtxtHeaderLine1Col10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine2Col9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine1Col9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine2Col8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine1Col8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine2Col7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine1Col7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine2Col6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHeaderLine1Col6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' Each column from 6 to 10 has a From/To text box pair, with a label declared beside each
    ''' pair.
    ''' </summary>
    Friend WithEvents qtxtSubFromCol10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSubToCol10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSubFromCol6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSubToCol6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSubFromCol7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSubToCol7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSubFromCol9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSubToCol9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSubFromCol8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSubToCol8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' WithEvents lets Handles clauses in the rest of the class attach to this combo box's events.
    ''' </summary>
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel

    Private source As String
    ''' <summary>
    ''' Both flags start False for each new instance and are plain fields, not shared between
    ''' controls.
    ''' </summary>
    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False
    Dim holdLDistrictName As String       'holds DistricName for comparison 
    Dim _intholdlogongdistpos As Integer   'holds District Position
    ''' <summary>
    ''' Created empty with the table name "dtClassType1" when the control is constructed.
    ''' </summary>
    Dim dtClassType1 As New DataTable("dtClassType1")

    ''' <summary>
    ''' VB runs field initializers before the constructor body, so dtClassType1 already exists when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
