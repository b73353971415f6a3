' Designer-generated part of a user control that declares the input widgets for a report's
' parameters: paired date pickers for two date ranges, text boxes, two combo boxes and a set of
' buttons, plus private data tables and a lookup-type string. The constructor calls
' InitializeComponent, which builds these controls. Dispose releases the designer's component
' container before the base control's own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcSEN100
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class still disposes even if releasing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization; the
            ' container can be Nothing when no designer components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents DtpExtDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents DtpExtDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents DtpRptDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents DtpRptDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TxtDaysCont As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents CboReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents CboPrint As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TxtSSNMask As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents BtnBargUnit As System.Windows.Forms.Button
    Friend WithEvents BtnEmpType As System.Windows.Forms.Button
    Friend WithEvents BtnReportCode As System.Windows.Forms.Button
    Friend WithEvents BtnJC1 As System.Windows.Forms.Button
    Friend WithEvents BtnJC2 As System.Windows.Forms.Button
    Friend WithEvents BtnJC3 As System.Windows.Forms.Button
    Friend WithEvents BtnJC4 As System.Windows.Forms.Button
    Friend WithEvents BtnJC5 As System.Windows.Forms.Button
    Friend WithEvents BtnJC10 As System.Windows.Forms.Button
    Friend WithEvents BtnJC9 As System.Windows.Forms.Button
    Friend WithEvents BtnJC8 As System.Windows.Forms.Button
    Friend WithEvents BtnJC7 As System.Windows.Forms.Button
    Friend WithEvents BtnJC6 As System.Windows.Forms.Button

    ''' <summary>
    ''' These tables are created by field initializers, which run when the object is constructed,
    ''' before the constructor calls InitializeComponent.
    ''' </summary>
    Private dtSortBy As DataTable = New DataTable("dtSortBy")
    Private dtIncludeTerm As DataTable = New DataTable("dtIncludeTerm")
    Private dtPrint As DataTable = New DataTable("dtPrint")
    Private dtReportType As DataTable = New DataTable("dtReportType")
    Private _LookupType As String = ""

    ''' <summary>
    ''' InitializeComponent must run here, or every WithEvents control field stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
