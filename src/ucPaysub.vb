' Declares part of a Windows Forms user control: the designer-held child controls, such as labels,
' text boxes, combo boxes, check boxes, date pickers and group boxes, plus class-level fields for
' counters, strings, report and payroll string arrays, selection flags, dates and data tables. No
' procedures appear here, so the file fixes only the types, visibility and default values of that
' state. Strict and Explicit options make every variable need a declaration and every narrowing
' conversion be written out.
Option Explicit On
Option Strict On

Imports TELTANORSystem.Reporting
Imports TELTANORSystem.GUI
Imports TELTANORSystem.Database
Imports TELTANORSystem.Utilities
Imports RalviDor.clsGridLayoutUtils
Imports TELTANORSystem.GUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'This variable is required by the Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared Friend WithEvents. Handlers elsewhere in the class can then attach
    ''' with Handles clauses, and those handlers stay wired when the designer assigns a new instance
    ''' to the field.
    ''' </summary>
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxSer600T As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxSer600F As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkSuppressPPO As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtScreenAudit As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents UcMFScreens1 As RalviDor.ucMFScreens
    Friend WithEvents qckSaveDistricts As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPAY500SSNMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' This group box is a plain Windows Forms GroupBox, not one of the TELTANOR wrapper controls.
    ''' </summary>
    Friend WithEvents qgrpBxPAY232 As System.Windows.Forms.GroupBox
    Friend WithEvents cboLocationBreak As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboBankInfo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents cboSuppression As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel42 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboStubSelection As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrpBxPAY520 As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbBx520Sort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel44 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel45 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtCompareDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbBx520Detail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel46 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx520Print As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel47 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx520Unbalanced As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel48 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx520CreateFIle As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel49 As TELTANORSystem.GUI.Controls.TELTANORLabel

    ''' <summary>
    ''' Dim at class level declares Private fields. The integer starts at 0, and each string starts
    ''' as Nothing rather than an empty string until it is assigned.
    ''' </summary>
    Dim counter As Integer
    Dim startNum As String
    Dim endNum As String
    Dim userSecPAYSUB As String
    Dim userSecPAY500 As String
    Dim userSecPAYSHC As String
    Dim userSecSNAPSPY As String


    'test global vars
    Dim count As Integer
    ''' <summary>
    ''' Friend fields can be read or set directly from any code in the same assembly, not only from
    ''' within this control.
    ''' </summary>
    Friend rptsize As Integer
    ''' <summary>
    ''' Arrays declared with empty parentheses have no storage. Each stays Nothing until it is
    ''' allocated with ReDim or assigned, so indexing it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private rpt() As String
    Private rptIndex() As String
    Private rptId() As String
    Private rptDecp() As String
    Private rptPrelistFlag() As String
    Private rptHandCancelPrelistFlag() As String
    Private rptCopyFlag() As String
    Private rptTotalOnlyFlag() As String
    Private rptDefaultFlag() As String
    Private rptEnabledFlag() As String
    Private rptList() As String
    Private rptPayroll() As String
    Private rptPayroll2() As String
    Friend rptPayrollName() As String
    Private rptPayrollSch() As String
    Private rptPayrollSch2() As String
    Private rptPayrollDsp() As String
    Private rptPayrollCycle() As String
    Private rptPayrollClass() As String
    Private rptPayrollCode() As String
    Private rptPayrollFlag() As String
    Private rptPayrollDeferFlag() As String
    Private rptPayrollDeferFlag2() As String
    Friend rptPayrollSize As Integer
    Friend rptPaySchedEntries As Integer
    Friend from As Integer
    Friend time As Integer
    ''' <summary>
    ''' Boolean fields start False, so every one of these flags is off until code sets it.
    ''' </summary>
    Friend selectPay510 As Boolean
    Friend selectPay512 As Boolean
    Friend selectPay250 As Boolean
    Friend selectRca500 As Boolean
    Friend selectRca310 As Boolean
    Friend selectRca320 As Boolean
    Friend selectPay600 As Boolean
    Friend selectPay615 As Boolean
    Friend selectPay232 As Boolean
    Friend selectPay520 As Boolean
    Friend selectSnapshot As Boolean
    Private rptDefaultFlagShown() As String
    Private rptListShown() As String
    Private rptCpFlagShown() As String
    Private rptTotalOnlyFlagShown() As String
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Friend tabPageSelected As Integer

    ''' <summary>
    ''' DataTable fields start as Nothing. A table must be created or assigned before rows are added
    ''' or columns are read.
    ''' </summary>
    Private PayrollNumberTable As DataTable
    ''' <summary>
    ''' Starts False. As an ordinary field it keeps whatever value it was last given for the life of
    ''' the control instance.
    ''' </summary>
    Private booTableBuilt As Boolean
    Private DateFound As Boolean
    ''' <summary>
    ''' DateTime is a value type, so these fields start at DateTime.MinValue rather than Nothing. An
    ''' unset date therefore can't be detected with a null check and has to be compared against
    ''' MinValue or tracked with a separate flag.
    ''' </summary>
    Private CompareDate As DateTime
    Private PeriodEndDate As DateTime
    Private booYearChanged As Boolean
    Private dtDistrictExcl As DataTable
    Private booInitialExcl As Boolean

End Class
