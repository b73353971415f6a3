' Declares the designer-owned half of a form class: the Dispose override, two public events,
' public fields referencing three forms and many master-file user controls, and private sort and
' requirement flags. Dispose releases the designer component container and then always hands off
' to the base form. Several fields are Shared, so their state spans every instance of this form.
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.QSSNETControls
Imports TELTANORSystem.TELTANORNetRestClients

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form's Dispose runs even if disposing the
        ' container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Event ReturnData As ReturnDataEventHandler

    Public Event SetupData As SetupDataEventHandler
    Dim strCallingForm As String
    Dim strDistrict As String
    ''' <summary>
    ''' Being Shared, this value is one for all instances, so setting it from one form changes it
    ''' for every other open instance.
    ''' </summary>
    Private Shared strMFType As String

    ''' <summary>
    ''' These Public fields can be assigned by any outside code; each holds at most one reference of
    ''' its type.
    ''' </summary>
    Public _frmReport As Global.RalviDor.frmReport
    Public _frmJH0010 As Global.RalviDor.frmJH0010
    Public _frmPAT030 As Global.RalviDor.frmPAT030
    Public _UCBargUnit As ucMFBargainingUnit
    Public _UCJobCategory As ucMFJobCategory
    Public _UCJobCode As ucMFJobCode
    Public _UCPayCode As ucMFPayCode
    Public _UCPositions As ucMFPositions
    Public _UCWorkLocation As ucMFWorkLocation
    Public _UCControlGroup As ucMFControlGroup
    Public _UCPayGroup As ucMFPayGroup
    Public _UCPaySchedules As ucMFPaySchedules
    Public _UCFormat As ucMFFormat
    Public _UCBenClass As ucMFBenClass
    Public _UCSalarySchedule As ucMFSalarySchedule
    Public _UCBonusCode As ucMFBonusCode
    Public _UCVDClass As ucMFVDClass
    Public _UCVolDed As ucMFVolDed
    Public _UCReportCode As ucMFReportCode
    Public _UCSystemID As ucMFSystemID
    Public _UCProgram As ucMFProgram
    Public _UCRuleSet As ucMFRuleSet
    Public _UCLeaveGroup As ucMFLeaveGroup
    Public _UCPackageCode As ucMFPackageCode
    Public _UCAccountField As ucMFAccountFields
    Public _UCPayType As ucMFPayType
    Public _UCScreen As ucMFScreens
    Public _UCPayName As ucMFPayName
    Public _UCTranCode As ucMFTranCode
    Public _UCBatch As ucMFBatch
    Public _UCEmpType As ucMFEmpType


    ''' <summary>
    ''' These Shared fields outlive any single form, so their values persist after a form closes and
    ''' carry into the next instance.
    ''' </summary>
    Private Shared _masterfilesReceived As Boolean
    Dim booSortByCode As Boolean, booSortByDesc As Boolean,
        booReqPayType As Boolean, booReqPayCode As Boolean, booReqPaySched As Boolean,
        booReqDedProfile As Boolean, booReqRetSystem As Boolean, _
        booReqClass As Boolean, booReqVolDed As Boolean
    Private Shared _IsProcessing As Boolean
    Private Shared _SearchSocket As TELTANORSocketProxy
    ''' <summary>
    ''' Unlike the Shared socket above, each form instance has its own status strip manager.
    ''' </summary>
    Dim _SSManager As TELTANORStatusStripManager
End Class
