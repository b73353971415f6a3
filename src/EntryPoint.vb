' Holds the program's shared state as module fields: socket proxies, string-keyed retriever
' dictionaries, named DataTables, cached record arrays, callback objects wired through WithEvents,
' and private flags. Module fields are initialised once, when the module is first accessed, so
' every New here, the main form included, runs at that moment rather than at each use.
' Dictionaries and DataTables start empty but never Nothing. The record arrays and several
' references start as Nothing, so readers can tell "not loaded" apart from "loaded but empty" only
' by checking for Nothing first.
Imports TELTANORSystem.TELTANORNetBase.XDS.XDSInterface
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CompanyDataListDialog
Imports TELTANORSystem.TELTANORNetBase.TELTANORMasterfileRetrieval
Imports TELTANORSystem.TELTANORNetBase.UtilityFunctions
Imports TELTANORSystem.TELTANORNetBase.daTablesFacade
Imports TELTANORSystem.TELTANORNetShared.Form
Imports TELTANORSystem.TELTANORNetShared.StringFormats
Imports TELTANORSystem.TELTANORNetBase.operationalUtilities


Partial Module EntryPoint
    ' Frequently used objects
    Friend _QStartup As New TELTANORStartup
    ''' <summary>
    ''' The form is constructed when the module is first accessed, on that thread; an exception from
    ''' its constructor surfaces as a TypeInitializationException for the whole module.
    ''' </summary>
    Friend _frmMain As New frmMain
    Friend _TaskInformation As TELTANORDataStructures.ServerTaskInfo
    ''' <summary>
    ''' The proxy fields get no initialiser, so each holds Nothing until assigned, and any call
    ''' through one before then throws a NullReferenceException.
    ''' </summary>
    Friend _GLSocketProxy As TELTANORSocketProxy
    Friend _HRSocketProxy As TELTANORSocketProxy
    Friend _MySocketProxy As TELTANORSocketProxy
    Friend socketproxy As TELTANORSocketProxy

    ' The global dictionaries holding the masterfiles.
    Friend _RollCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    ''' <summary>
    ''' Keys use Dictionary's default ordinal, case-sensitive comparer, so "A1" and "a1" would be
    ''' two separate entries and a lookup matches only identical casing.
    ''' </summary>
    Friend _ScheCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)

    ''' <summary>
    ''' Every dictionary here is visible to the whole assembly; Dictionary tolerates concurrent
    ''' reads only while no thread is adding or removing entries.
    ''' </summary>
    Friend _LvCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _DistrictDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _LocationDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)

    Friend _GLDistrictDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _CtrlGpDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PayCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    ''' <summary>
    ''' CType(Nothing, ...) only yields a null array reference, so Length or For Each throws until
    ''' an array is assigned; a zero-length array would instead read as loaded but empty.
    ''' </summary>
    Friend _PayCodes As TELTANORSystem.Databases.PERPAY.M_PAY_CODE() = CType(Nothing, TELTANORSystem.Databases.PERPAY.M_PAY_CODE())
    Friend _ContTypeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PayLocationDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _RetSystemDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _StatutoryDedProfileDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _EmpTypeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PaySchDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _CmnTypeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PayTypeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _VolDedsDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _BargUnitDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _ReportCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PackageCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _PlanCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _LevelCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _BenStatusDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _DependentCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _AbsReasonDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _BonusCodeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _TerminationCodesDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)

    ' The global DataTables holding properties of the masterfiles.
    Friend _PayLocationDataTable As DataTable = New DataTable("_PayLocation")
    ''' <summary>
    ''' Each table gets only its TableName here, with no columns or rows; the name matters once
    ''' tables are added to a DataSet, where names must not clash.
    ''' </summary>
    Friend _PayScheduleDataTable As DataTable = New DataTable("_PaySchedule")
    Friend _PayCodeDataTable As DataTable = New DataTable("_PayCode")
    Friend _SalaryScheduleDataTable As DataTable = New DataTable("_SalarySchedule")
    Friend _FieldNameDataTable As DataTable = New DataTable("_FieldName")
    Friend _FormatDataTable As DataTable = New DataTable("_Format")
    Friend _PositionsDataTable As DataTable = New DataTable("_Positions")
    Friend _JobCategoryDataTable As DataTable = New DataTable("_JobCategory")
    Friend _BenefitClassDataTable As DataTable = New DataTable("_BenefitClass")
    Friend _PayNameDataTable As DataTable = New DataTable("_PayName")
    Friend _ReportCycleDataTable As DataTable = New DataTable("_ReportCycle")
    Friend _SaveIDDataTable As DataTable = New DataTable("_SaveID")
    ' PYPREP.DB tables
    Friend _PYCSUBReportList As DataTable = New DataTable("_PYCSUBReportList")
    Friend _PYCSUBReportListAllowed As DataTable = New DataTable("_PYCSUBReportListAllowed")

    Friend _SubjectDataTable As DataTable = New DataTable("_Subject")
    Friend _CredentialDataTable As DataTable = New DataTable("_Credential")
    Friend _PresetDataTable As DataTable = New DataTable("_Preset")
    Friend _OtherAssignmentDataTable As DataTable = New DataTable("_OtherAssignment")
    '"Masterfile Purge" programs data tables
    Friend _dtMFProgram As DataTable = New DataTable("_dtMFProgram")
    Friend _dtMFRuleSet As DataTable = New DataTable("_dtMFRuleSet")
    Friend _dtMFRuleSetDisplay As DataTable = New DataTable("_dtMFRuleSetDisplay")
    Friend _dtEmployeeList As DataTable = New DataTable("_dtEmployeeList")

    ''' <summary>
    ''' Like _PayCodes, this stays Nothing until an array is assigned, so it must be checked before
    ''' indexing.
    ''' </summary>
    Friend _WorkCalendar As TELTANORSystem.Databases.PERPAY.D_CALENDAR() = CType(Nothing, TELTANORSystem.Databases.PERPAY.D_CALENDAR())
    Friend _ContractTypeDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    Friend _SalaryScheduleDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    ''' <summary>
    ''' Same rule as _WorkCalendar: Nothing means not yet assigned.
    ''' </summary>
    Friend _JobCodes As TELTANORSystem.Databases.PERPAY.M_JOB_CODE() = CType(Nothing, TELTANORSystem.Databases.PERPAY.M_JOB_CODE())
    ''' <summary>
    ''' This field has no initialiser, so it holds its type's default value until assigned.
    ''' </summary>
    Friend _DiFY As TELTANORSystem.Databases.PERPAY.PHST_M_DI_YEAR
    ''' <summary>
    ''' As a Boolean this starts False, so on its own it cannot separate "not searched yet" from
    ''' "searched and none found".
    ''' </summary>
    Friend _PositionsFound As Boolean
    Friend _PAFActionDictionary As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    ''' <summary>
    ''' Both keys and values are strings; keys compare case-sensitively, as with the masterfile
    ''' dictionaries.
    ''' </summary>
    Friend _SecuritySettings As Dictionary(Of String, String) = New Dictionary(Of String, String)
    Friend _booDistrictFound As Boolean
    ''' <summary>
    ''' Unlike _DiFY, this starts as a new instance, so reading its members before any assignment
    ''' does not fail on Nothing.
    ''' </summary>
    Friend CurrentDistRecord As DISTRICT = New DISTRICT
    ''' <summary>
    ''' While this is Nothing, the VB comparison RunProgram = "" is True but RunProgram.Length
    ''' throws; String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Friend RunProgram As String = Nothing
#Region "Socket variables"
	'' Event handlers. These event handlers are special Module style
	'' Event handlers. For these to work, the class in question (GLSocketCallBack)
	'' _MUST_ be declared WithEvents!
	Friend WithEvents _GLSCB As GLSocketCallBack = New GLSocketCallBack
	''' <summary>
	''' Assigning a new instance to a WithEvents field detaches this module's Handles methods from
	''' the old object and attaches them to the new one, so handlers never stay on a replaced
	''' callback.
	''' </summary>
	Friend WithEvents _XDSCB As MyXDSCallBack = New MyXDSCallBack
	Friend WithEvents _SSCB As MyServerStatusCallBack = New MyServerStatusCallBack
	Friend WithEvents _HRSCB As HRSocketCallBack = New HRSocketCallBack

    ''' <summary>
    ''' These Private flags are visible only inside this module and start False.
    ''' </summary>
    Private _ReadyToShowForm As Boolean = False
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private source As String
    Private rectype As String
    ''' <summary>
    ''' This field has no initialiser, so it starts False like the flags above.
    ''' </summary>
    Private booCloseForm As Boolean

    Private booSimulateProgram As Boolean = False
    ''' <summary>
    ''' This starts as "" rather than Nothing, so Length is safe to read here, unlike on RunProgram.
    ''' </summary>
    Private programToSim As String = ""
    ''' <summary>
    ''' This field has no initialiser, so it holds its type's default value until assigned.
    ''' </summary>
    Private _ProgOption As TELTANORSystem.Databases.PERPAY.PROG_OPTION
    Private strReadDistrict As String
    Private strCRMODEUsersec As String

#End Region
End Module
