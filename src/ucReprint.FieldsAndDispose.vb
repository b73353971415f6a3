' Holds the per-instance state fields of the ucReprint user control, and its constructor and
' Dispose override, which build and release the control's designer components.
#Region "Imports"
Imports System.ComponentModel
Imports QSSNETControls
Imports QSSNETControls.QSSNETButton
#End Region 'Imports

Partial Public Class ucReprint
    Inherits System.Windows.Forms.UserControl

#Region "Properties"
    Dim userSec As String = ""
    Dim userSecDiSelect As String = ""
    Dim userSecPay320 As String = ""
    Dim userSecPay322 As String = ""
    Dim userSecBnrreq As String = ""
    Friend userSecDiSelectFlag As String = ""
    Dim userSecControlFile As String = ""
    Dim userSecDiDefault As String = ""
    Dim userSecSSNMaskDefault As String = ""
    ''' <summary>
    ''' In Visual Basic the bound is the upper index, so this array has 1001 slots, 0 through 1000.
    ''' </summary>
    Dim arrayDisName(1000) As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Dim rowCount As Integer = 0
    ''' <summary>
    ''' Each of these two arrays has 25 slots, 0 through 24.
    ''' </summary>
    Dim pay320(24) As String
    Dim pay322(24) As String
    Friend page1Click As Boolean = False
    ''' <summary>
    ''' These index fields start as two spaces rather than empty.
    ''' </summary>
    Dim pay270Index As String = "  "
    Dim pay280Index As String = "  "
    Dim pay282Index As String = "  "
    Dim pay320Index As String = "  "
    Dim pay322Index As String = "  "
    Dim pay510Index As String = "  "
#End Region 'Properties

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component list is released only on an explicit dispose, not when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs in every case.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
