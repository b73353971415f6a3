Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.Databases.CredentialGroup
Imports TELTANORSystem.ConstantsAndStructures.QLPAY
Imports TELTANORSystem.Global

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements TELTANORSystem.TELTANORNetBase.IDataForm, IEmployeeStatusContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is always disposed, even if disposing the component
        ' container throws.
        Try
            ' Components are only released on an explicit Dispose. When disposing is False, these
            ' managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grdRenewalCodes As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents grdAuthorization As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents grdSubject As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tsbSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSSN As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents tsmSearch As System.Windows.Forms.ToolStripMenuItem


    Private _MyMode As ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE
    Private _MyID As String
    Private _Header As String
    Private _IsDirty As Boolean

    Private _RowsInvalid As Boolean
    Private _HatchColor As Color

    ''' <summary>
    ''' Friend, so other types in the assembly can reach the current employee and its data directly,
    ''' not only this form.
    ''' </summary>
    Friend _CurrentEmployee As Employee
    Friend _CurrentEmployeeData As Employee.EMP_DATA

    'Indicates if this is a 'linked' form.
    Private _IsLinked As Boolean

    'These control the processing of close modes and can co-exist to sequence a series of requests initiated by the tray icon.
    Private _CloseCaller As Object
    Private _CloseCancelled As Boolean
    Private _ClosedBySpeedLinkTray As Boolean
    'This is used when refreshing screen data on the current employee.
    Private _DontRevertDates As Boolean

    Private _IsCachedMode As Boolean

    'Status strip variable.
    Private _SSManager As TELTANORStatusStripManager
    ''' <summary>
    ''' This label is declared without WithEvents and outside the designer list, so Handles clauses
    ''' cannot bind to it. It has to be created and added to the status strip in code.
    ''' </summary>
    Private tslEmployee As ToolStripStatusLabel

#Region "Custom Properties"
    Private _IsSaved As Boolean

    ''' <summary>
    ''' Both security declarations are Shared, so they hold one value for every instance of this
    ''' form in the process, not one per window.
    ''' </summary>
    Private Shared _PP02CR As Declarations.USERSEC_PP02CR
    Private Shared _CRINSP As Declarations.USERSEC_CRINSP

#End Region

    'Custom Variables
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' Shared, so all instances of this form use the same socket proxy. Replacing or disposing it
    ''' from one window affects searches started from every other open window.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSocketProxy
    Private _gstrDataRecord As String

    ' Custom Credential Grid------------

    Private _DCredentialsArray As M_CREDENTIAL()
    Private _MCredMasterArray As M_CRED_MASTERS()

    Private _CurrentPerPay As PER_PAY
    Private _holdPerPay As PER_PAY

    Private _MPayrollMaster As M_PAYROLL_MASTER
    Private _EmpCredMain As D_EMP_CRED_MAIN
    Private _EmpCredData() As D_EMP_CRED
    Private _EmpCredSubject() As D_EMP_CRED_SUBJ
    Private _EmpCredComment() As D_EMP_CRED_COM

    Private _CredExpDesc() As D_CRED_EXP_DESC

    Private dummysubdt As DataTable
    Private dummyrenewaldt As DataTable
    Private dummyauthdt As DataTable

    Private _EmpCredDataTable As DataTable
    Private _EmpCredSubjectTable As DataTable

    Private booEmpCredDataTableBuilt As Boolean
    Private booEmpSubjectDataTableBuilt As Boolean

    Private _booInitialLoad As Boolean
    ''' <summary>
    ''' Until it is assigned, this holds Date.MinValue, not Nothing, so a check for "no date yet"
    ''' has to compare against that value.
    ''' </summary>
    Private _LastCommentDate As Date

    'Used to indicate to frmTELTANORLink that should save before prior to LINKing.  11/28/2017
    Private _CredentialsFound As Boolean

    ''' <summary>
    ''' Defaults to 0 until it is set, so the first row counts as current before any selection is
    ''' made.
    ''' </summary>
    Private _CurrentRow As Integer

    ''' <summary>
    ''' Friend Shared, so other types in the assembly can read or set it. A value set by one window
    ''' carries over to every other instance of this form.
    ''' </summary>
    Friend Shared _ExpDescType As String

    Private intLogonDist As Integer
    'D67-F085-Start
    Private currssn As String
    'D67-F085-End
    Private _CredGridBindingSource As BindingSource

    ''' <summary>
    ''' Shared, so this one counter is seen by every open instance of this form and starts at zero
    ''' once per process, not once per window. Any change to it from one window is visible to all
    ''' the others.
    ''' </summary>
    Private Shared _InstanceCount As Integer = 0

End Class
