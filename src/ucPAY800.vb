' Declares a Windows Forms user control made of custom text boxes, labels and one button, and
' keeps a few private fields for its search and processing state. The constructor builds the
' control tree, and the Dispose override tears it down. The selection inputs come in six numbered
' sets, each with a selection box and a From/To pair. Eight separate text boxes hold third-line
' headings. Because the class is Partial, its other members can sit in further files of the same
' class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucPAY800
    Inherits System.Windows.Forms.UserControl

    ' This user control is to odel a user control report.
    ' This control will be placed on the NavPanel
    'Code review 2/21/2018

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers anywhere in the partial class attach to these controls with
    ''' Handles clauses, and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents qtxtThirdLineHeading8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtThirdLineHeading1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel7 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel8 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel9 As QSSSystem.GUI.Controls.QSSLabel
    ''' <summary>
    ''' The numbering ties each qtxtSelectionN box to its qtxtSelectionFromN and qtxtSelectionToN
    ''' pair, for N from 1 through 6. Keep the three suffixes in step when adding or removing a set.
    ''' </summary>
    Friend WithEvents qtxtSelection2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelection1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel10 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel11 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSelectionTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel12 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSelectionTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel13 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSelectionTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelection4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelection3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel14 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSelectionTo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel15 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtSelectionTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelectionFrom5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelection6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSelection5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnSelections As Button

    ''' <summary>
    ''' A class-level Dim declares a private field, so source is visible only inside this class, the
    ''' same as holdLDistrictName.
    ''' </summary>
    Dim source As String
    Private holdLDistrictName As String

    ''' <summary>
    ''' Both flags start False, so a freshly built control reports neither state until code sets
    ''' them.
    ''' </summary>
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' This field starts as an empty string rather than Nothing, so string operations on it cannot
    ''' hit a null reference before it is first assigned.
    ''' </summary>
    Friend retrieve As String = ""
    ''' <summary>
    ''' As an Integer field this starts at 0 until assigned.
    ''' </summary>
    Dim intDistDef As Integer

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched. Until it runs, the
    ''' WithEvents fields above hold Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched.
            ' components stays Nothing when no container-owned components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and disposes the child controls in the
            ' Controls collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
