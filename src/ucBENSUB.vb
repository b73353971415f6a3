Imports QSSNETBase
Imports TELTANORSystem.GUI.Dialogs
Imports TELTANORSystem.Library
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs MyBase.Dispose even if disposing the components throws, so the
        ' base control always releases its window handle.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched. The components field stays Nothing when the designer added no
            ' components that need disposing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the UserControl Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents qtxtBoxPayCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblPayCode As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxCtrlGrp5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxCtrlGrp4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxCtrlGrp3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxCtrlGrp2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxCtrlGrp1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblCtrlGrp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxNameTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblNameTo As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxNameFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblNameFrom As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qchkPAY610 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkPAY320 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkPAY620 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkPAY600 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox

    'public variables defined for payday module

    Dim counter As Integer
    Dim startNum As String
    Dim endNum As String
    Dim userSecPAYSUB As String  'this variable is for the user security of Payday Schedule Maintenace
    Dim userSecPAY500 As String  'this variable is for the user security of Paysystem Returns from Payroll System
    Dim userSecPAYSHC As String  'this variable is for the user security of Shift and Hours Code by Payroll Name

    Dim count As Integer
    ''' <summary>
    ''' This count is Friend, so any code in the assembly may change it. Nothing here ties it to the
    ''' bounds of the report arrays.
    ''' </summary>
    Friend rptsize As Integer
    ''' <summary>
    ''' All of the report arrays start as Nothing. Any array that is read with an index shared with
    ''' the others must be resized with them.
    ''' </summary>
    Dim rpt() As String
    Dim rptIndex() As String
    Dim rptId() As String
    Dim rptDecp() As String
    ''' <summary>
    ''' The flags are stored as String, not Boolean, so their values depend on how the filling code
    ''' encodes them.
    ''' </summary>
    Dim rptPrelistFlag() As String
    Dim rptHandCancelPrelistFlag() As String
    Dim rptCopyFlag() As String
    Dim rptTotalOnlyFlag() As String
    Dim rptDefaultFlag() As String
    Dim rptEnabledFlag() As String
    Dim rptList() As String

    Dim rptPayroll() As String
    Dim rptPayroll2() As String
    Friend rptPayrollName() As String
    Dim rptPayrollSch() As String
    Dim rptPayrollSch2() As String
    Dim rptPayrollDsp() As String
    Dim rptPayrollCycle() As String
    Dim rptPayrollClass() As String
    Dim rptPayrollCode() As String
    Dim rptPayrollFlag() As String
    Dim rptPayrollDeferFlag() As String
    Dim rptPayrollDeferFlag2() As String
    ''' <summary>
    ''' This payroll count is also Friend and is not tied to the bounds of the payroll arrays by
    ''' these declarations.
    ''' </summary>
    Friend rptPayrollSize As Integer

    'Added to capture system date
    Friend from As Integer
    Friend time As Integer
    'Added 20070201 to capture the records selected
    Friend selectPay510 As Boolean
    ''' <summary>
    ''' Boolean fields default to False, so no record type counts as selected until code sets one.
    ''' </summary>
    Friend selectPay512 As Boolean
    Friend selectPay250 As Boolean
    Friend selectRca500 As Boolean
    Friend selectRca215 As Boolean
    Friend selectRca225 As Boolean
    Friend selectPay615 As Boolean
    Friend selectSnapshot As Boolean

    '3rd Party
    ''' <summary>
    ''' These arrays are separate from the full report lists, so they can change without touching
    ''' the full lists.
    ''' </summary>
    Dim rptDefaultFlagShown() As String
    Dim rptListShown() As String
    Dim rptCpFlagShown() As String
    Dim rptTotalOnlyFlagShown() As String
    Friend tabPageSelected As Integer

    ''' <summary>
    ''' The table is Nothing and booTableBuilt is False until a build runs. Check the flag before
    ''' using the table.
    ''' </summary>
    Private PayrollNumberTable As DataTable
    Private booTableBuilt As Boolean
    Private DateFound As Boolean
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue (1/1/0001 00:00:00), and that value cannot be told
    ''' apart from a real assignment by looking at the date alone.
    ''' </summary>
    Private CompareDate As Date
    Private PeriodEndDate As Date

End Class
