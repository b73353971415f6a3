' Holds the application-wide shared state: constants, global flags, cached master-file records,
' lookup dictionaries, shared DataTables, and form and grid layout values that are stored partly
' as integers and partly as strings. Three USERSEC structures each fetch an option string through
' TELTANORClass.ProcessRequestForUSERSEC, pad it to at least 50 characters, and decode fixed
' character positions into Boolean flags. A caller must run Initialize before reading their
' properties; otherwise a fresh structure reports every flag False. Everything here is
' module-level Friend state, so any form can read or overwrite these values, and what they hold
' depends on which code ran last.
Option Explicit On
Option Strict On
Imports QSSNETControls
Imports RalviDor.Declarations
Imports TELTANORSystem
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase

Friend Module Declarations

    Friend Const GUIEMPID As String = "GUIEMPID"

    ''' <summary>
    ''' Single shared instance of TabStates_Struct; its integer fields start at 0.
    ''' </summary>
    Friend TabStates As TabStates_Struct

    ''' <summary>
    ''' Nothing for a Date is the minimum DateTime (1/1/0001 00:00), which is not the server marker
    ''' on the next line, so a date that equals one null marker never equals the other.
    ''' </summary>
    Public Const NULL_DATE As Date = Nothing
	Public Const NULL_DATE_SERVER As Date = #12/31/1899#
    Friend strRetMsg As String

    ''' <summary>
    ''' Fiscal-year number, application date and year start and end, filled in elsewhere; until
    ''' assigned, the dates hold the minimum DateTime and the number is 0.
    ''' </summary>
    Friend APPDateCurFY As AppDatesType
    Friend intFieldErr As Int32
    Friend intAcctStat As Int32
    Friend strRetAcct As String
    Friend gbooPositImportFound As Boolean
    Friend strDefaultAcct As String
    Friend strCurrentDistrict As String
    ''' <summary>
    ''' These tables are created once when the module first loads and keep their rows and columns
    ''' for the life of the application unless code clears them.
    ''' </summary>
    Friend dtqlstBxFrom As New DataTable("dtqlstBxFrom")
    Friend dtPAY800Selections As New DataTable("dtPAY800Selections")
    'Global Variables()
    'FpSpread Positions
    Friend settingsPYCX As Int32
    Friend settingsPYCY As Int32
    Friend settingsPYCWidth As Int32
    Friend settingsPYCHeight As Int32


    Friend settingsGridRCRepCycleWidth As Int32
    Friend settingsGridRCDescWidth As Int32
    Friend settingsGridRulesRepCycleWidth As Int32
    Friend settingsGridRulesDescWidth As Int32
    Friend settingsGridRulesPayNameWidth As Int32
    Friend settingsGridRulesStartDateWidth As Int32
    Friend settingsGridRulesEndDateWidth As Int32
    Friend settingsGridRulesTypeWidth As Int32
    Friend settingsGridIDRepCycleWidth As Int32
    Friend settingsGridIDDescWidth As Int32
    Friend settingsGridIDPayNameWidth As Int32
    Friend settingsGridIDPaidDateWidth As Int32
    Friend settingsGridIDSaveIDWidth As Int32
    Friend settingsGridIDTypeWidth As Int32

    'PAT030 Settings
    Friend settingsPAT030FormWidth As String
    Friend settingsPAT030FormHeight As String
    Friend settingsPAT030FormX As String
    Friend settingsPAT030FormY As String
    Friend settingsPAT030FlagWidth As String
    Friend settingsPAT030CodeWidth As String
    'PAT010 Settings
    Friend settingsPAT010FormWidth As String
    Friend settingsPAT010FormHeight As String
    Friend settingsPAT010FormX As String
    Friend settingsPAT010FormY As String
    Friend settingsPAT010CodeWidth As String
    Friend settingsPAT010NameWidth As String
    Friend settingsPAT010AbbrWidth As String
    'PAT040 Settings
    Friend settingsPAT040FormWidth As String
    Friend settingsPAT040FormHeight As String
    Friend settingsPAT040FormX As String
    Friend settingsPAT040FormY As String
    Friend settingsPAT040FlagWidth As String
    Friend settingsPAT040CodeWidth As String
    'JH0010 Settings
    Friend settingsJH0010FormWidth As String
    Friend settingsJH0010FormHeight As String
    Friend settingsJH0010FormX As String
    Friend settingsJH0010FormY As String
    Friend settingsJH0010FieldNumWidth As String
    Friend settingsJH0010FieldNameWidth As String
    Friend settingsJH0010TitleWidth As String
    Friend settingsJH0010LineWidth As String
    Friend settingsJH0010SizeWidth As String
    Friend settingsJH0010DateDivWidth As String
    Friend settingsJH0010JustifyWidth As String
    'PRD010 Settings
    Friend settingsPRD010FormWidth As String
    Friend settingsPRD010FormHeight As String
    Friend settingsPRD010FormX As String
    Friend settingsPRD010FormY As String
    Friend settingsPRD010IDIDWidth As String
    Friend settingsPRD010IDDescWidth As String
    Friend settingsPRD010IDGroupWidth As String
    Friend settingsPRD010PRProgramWidth As String
    Friend settingsPRD010PRDescWidth As String
    Friend settingsPRD010PRJCWWidth As String
    Friend settingsPRD010PRAutoWidth As String
    Friend settingsPRD010RSDIFromWidth As String
    Friend settingsPRD010RSDIToWidth As String
    Friend settingsPRD010RSFormatWidth As String
    Friend settingsPRD010RSBannerWidth As String
    Friend settingsPRD010RSSepWidth As String
    Friend settingsPRD010RSDuplexWidth As String
    Friend settingsPRD010RSPage1Width As String
    Friend settingsPRD010RSCopiesWidth As String
    Friend settingsPRD010RSPriorityWidth As String
    Friend settingsPRD010RSDeviceWidth As String
    Friend settingsPRD010RSFileWidth As String
    Friend settingsPRD010RSUserWidth As String
    Friend settingsPRD010RSAcctWidth As String
    Friend settingsPRD010RSGroupWidth As String
    Friend settingsPRD010RSNameWidth As String
    Friend settingsPRD010RSForm2Width As String
    Friend settingsPRD010RSEnvWidth As String
    'CRI010 Settings
    Friend SettingsCRIFormLocationX As String
    Friend SettingsCRIFormLocationY As String
    Friend SettingsCRIFormWidth As String
    Friend SettingsCRIFormHeight As String
    'Form Objects - CRI010
    Friend SettingsCRIFormGridColCredWidth As String
    Friend SettingsCRIFormGridColCredNameWidth As String
    Friend SettingsCRIFormGridColLevelWidth As String
    Friend SettingsCRIFormGridColTypeWidth As String
    Friend SettingsCRIFormGridColDocWidth As String
    Friend SettingsCRIFormGridColStartDateWidth As String
    Friend SettingsCRIFormGridColExpDateWidth As String
    Friend SettingsCRIFormGridColRegDateWidth As String
    Friend SettingsCRIFormGridColOrigDateWidth As String
    Friend SettingsCRIFormGridColType1Width As String
    Friend SettingsCRIFormGridColType2Width As String
    Friend SettingsCRIFormGridColSubjCodeWidth As String
    Friend SettingsCRIFormGridColSubjNameWidth As String
    Friend SettingsCRIFormGridColAuthCodeWidth As String
    Friend SettingsCRIFormGridColAuthNameWidth As String
    Friend SettingsCRIFormGridColRenCodeWidth As String
    Friend SettingsCRIFormGridColRenNameWidth As String
    ''' <summary>
    ''' Both position arrays start as Nothing, this one explicitly and the next by default, so any
    ''' code that takes Length or loops over them has to test for Nothing first.
    ''' </summary>
    Friend _Positions As D_PC_POSITION() = Nothing

    '*************************************************************************
    'Structure:     Positions
    '
    'Date Written:  July 15, 2003  
    '
    Friend holdPositions As D_PC_POSITION()
    '- split write for positions and update student counts

    '*************************************************************************
    'This is associated to accounts. While the positions are being edited,
    'and account has not been validated.
    '*************************************************************************
    Friend booError As Boolean
    Friend booDontDirty As Boolean
    Friend booValidate As Boolean
    Friend booClearSettingsOnExit As Boolean
    Friend booValidAcctClass As Boolean
    Friend booValidRecord As Boolean
    Friend booServerResponse As Boolean
    Friend booInitializing As Boolean
	''' <summary>
	''' dtqlstBxFrom is shared, and DataTable.Columns.Add throws DuplicateNameException for a name
	''' that is already present, so adding the same columns twice to the table fails.
	''' </summary>
	Friend booqlstBxFromColumnsAdded As Boolean = False


	''' <summary>
	''' The gbooRead flags start False and stay set across forms for as long as nothing resets them.
	''' </summary>
	Friend gbooReadFieldNames As Boolean = False
	Friend gbooReadPositionsJH As Boolean = False
	Friend gbooReadJobCat As Boolean = False
	Friend gbooReadJobCode As Boolean = False

    ''' <summary>
    ''' These master-file objects and the array are Nothing until assigned.
    ''' </summary>
    Friend objDistrict As GLDSYS.DISTRICT
	Friend objDARExpected As GLDSYS.D_AR_EXPECTED
	Friend dtID As DataTable = New DataTable("dtID")
	Friend dtPayrollBatching As DataTable = New DataTable("dtPayrollBatching")
	Friend dtPayrollBatchingFields As DataTable = New DataTable("dtPayrollBatchingFields")
	Friend dtPayBatch As DataTable = New DataTable("dtPayBatch")
    Friend arrDARExpected As GLDSYS.D_AR_EXPECTED()
    Friend objOdometer As GLDSYS.ODOMETER
    Friend objCSSFOption As GLDSYS.CSSF_OPTION
	Friend objCAFieldDef As GLDSYS.CA_FIELD_DEF

	''' <summary>
	''' Preset is created at load and PresetSystem starts as "HR"; both can be replaced by any code
	''' in the project.
	''' </summary>
	Friend Preset As ProcessPreset = New ProcessPreset
	Friend PresetSystem As String = "HR"

	''' <summary>
	''' The dictionaries are created once and never cleared here; Dictionary.Add throws
	''' ArgumentException on a duplicate key, whereas assigning through the indexer replaces the
	''' existing entry.
	''' </summary>
	Friend dctDistrict As New Dictionary(Of String, IMasterfileRetriever)
	Friend dctMFieldMaster As New Dictionary(Of String, IMasterfileRetriever)
	Friend dctProgramOption As New Dictionary(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever)
	'AUDIT_STR_SI, for recall types and various other master page data
	'This is a prefetch of master file information
	Friend dctDARReceived As New Dictionary(Of String, GLDSYS.D_AR_RECEIVED)

#Region "Classes"
	''' <summary>
	''' A value pair made of a code type and a length; equality compares both fields, so (Numeric,
	''' 5) = (Numeric, 5) is True and (Numeric, 5) = (Alphanumeric, 5) is False. A default instance
	''' is (Numeric, 0).
	''' </summary>
	Structure MasterfileCodeDef

        ''' <summary>
        ''' The brackets let the keyword Type serve as a field name.
        ''' </summary>
        Public [Type] As CodeType

        Public Length As Integer

        Sub New(ByVal type As CodeType, ByVal length As Integer)
            Me.Type = type
            Me.Length = length
        End Sub

        ''' <summary>
        ''' With no explicit values, Numeric is 0 and Alphanumeric is 1.
        ''' </summary>
        Enum CodeType
            Numeric
            Alphanumeric
        End Enum

#Region "Overloaded Operators"

        ''' <summary>
        ''' Visual Basic requires = and &lt;&gt; to be declared as a pair.
        ''' </summary>
        Public Shared Operator =(ByVal item1 As MasterfileCodeDef, ByVal item2 As MasterfileCodeDef) As Boolean
            Return (item1.Type = item2.Type AndAlso item1.Length = item2.Length)
        End Operator

        ''' <summary>
        ''' Defined through = so that the two operators cannot disagree.
        ''' </summary>
        Public Shared Operator <>(ByVal item1 As MasterfileCodeDef, ByVal item2 As MasterfileCodeDef) As Boolean
            Return Not item1 = item2
        End Operator

#End Region

    End Structure

#End Region

#Region "AUDSCR"

    ''' <summary>
    ''' The members carry explicit values, so an integer code from 1 to 4 converts directly with
    ''' CType, and 0 matches no member.
    ''' </summary>
    Friend Enum OptionType
		'intOptType: 1-Add, 2-Change, 3-Delete, 4-Inspect
		Add = 1
		Change = 2
		Delete = 3
		Inspect = 4
	End Enum

	''' <summary>
	''' Decodes the PP02CR option string: characters 0–1 equal to "PP" set DisplayPPDates, and "Y"
	''' or "y" at position 2 or 3 sets NoSubjectDescEdit or TurnOffDoubleEdit. For example, "PPyN"
	''' gives True, True, False.
	''' </summary>
	Friend Structure USERSEC_PP02CR
		Private _theBuffer As String
		Private _DisplayPPDates As Boolean
		Private _NoSubjectDescEdit As Boolean
		Private _TurnOffDoubleEdit As Boolean
		Sub Initialize()
			' FromString only ever sets flags to True, so this reset is what lets a second call to
			' Initialize clear flags left over from an earlier string.
			SetDefaults()
			_theBuffer = TELTANORClass.ProcessRequestForUSERSEC("PP02CR", 1, 70)
            ' PadRight never truncates, but it extends a short result such as "PP" to 50
            ' characters, so the Substring calls at positions 0 to 3 cannot run past the end.
            _theBuffer = _theBuffer.PadRight(50, " "c)
            FromString(_theBuffer)
        End Sub
        Private Sub SetDefaults()
            _theBuffer = Nothing
            _DisplayPPDates = False
            _NoSubjectDescEdit = False
            _TurnOffDoubleEdit = False
        End Sub
        Private Sub FromString(ByVal theString As String)
            _theBuffer = theString

            ' A buffer that is entirely blank leaves all the defaults in place.
            If Not String.IsNullOrEmpty(Strings.Trim(theString)) Then
                ' This comparison is case-sensitive, unlike the two checks below it, which
                ' upper-case the character first.
                If _theBuffer.Substring(0, 2) = "PP" Then
                    _DisplayPPDates = True
                End If
                If _theBuffer.Substring(2, 1).ToUpper = "Y" Then
                    _NoSubjectDescEdit = True
                End If
                If _theBuffer.Substring(3, 1).ToUpper = "Y" Then
                    _TurnOffDoubleEdit = True
                End If
            End If

		End Sub
		Public ReadOnly Property TurnOffDoubleEdit() As Boolean
			Get
				Return _TurnOffDoubleEdit
			End Get
		End Property
		Public ReadOnly Property NoSubjectDescEdit() As Boolean
			Get
				Return _NoSubjectDescEdit
			End Get
		End Property
		Public ReadOnly Property DisplayPPDates() As Boolean
			Get
				Return _DisplayPPDates
			End Get
		End Property
	End Structure
	''' <summary>
	''' Decodes the CRINSP option string: "Y" at position 0 sets MultiDistrict and "Y" at position 1
	''' sets CommentsAllowed. There is no ToUpper here, so "yY" gives False, True.
	''' </summary>
	Friend Structure USERSEC_CRINSP
		Private _theBuffer As String
		Private _MultiDistrict As Boolean
		Private _CommentsAllowed As Boolean
		Sub Initialize()
			' Clears both flags first, because FromString never sets a flag back to False.
			SetDefaults()
			_theBuffer = TELTANORClass.ProcessRequestForUSERSEC("CRINSP", 1, 70)
            _theBuffer = _theBuffer.PadRight(50, " "c)
            FromString(_theBuffer)
        End Sub
        Private Sub SetDefaults()
            _theBuffer = Nothing
            _MultiDistrict = False
            _CommentsAllowed = False
        End Sub
        Private Sub FromString(ByVal theString As String)
            _theBuffer = theString
            If Not String.IsNullOrEmpty(Strings.Trim(theString)) Then
                If _theBuffer.Substring(0, 1) = "Y" Then
                    _MultiDistrict = True
                End If
                If _theBuffer.Substring(1, 1) = "Y" Then
                    _CommentsAllowed = True
                End If
            End If


        End Sub
        Public ReadOnly Property MultiDistrict() As Boolean
            Get
                Return _MultiDistrict
            End Get
        End Property
		Public ReadOnly Property CommentsAllowed() As Boolean
			Get
				Return _CommentsAllowed
			End Get
		End Property
	End Structure

	''' <summary>
	''' Decodes the PAF300 option string. Options 1 and 2 default to True and stay True for a blank
	''' or "Y"/"y" in their position, while any other character makes them False. Options 3 to 9 are
	''' True only for "Y"/"y" at positions 2 to 8. For example, "N Y" gives Option1 False, Option2
	''' True and Option3 True, with the rest False.
	''' </summary>
	Friend Structure USERSEC_PAF300
        Private _theBuffer As String
        Private _Option1 As Boolean
        Private _Option2 As Boolean
        Private _Option3 As Boolean
        Private _Option4 As Boolean
        Private _Option5 As Boolean
        Private _Option6 As Boolean
        Private _Option7 As Boolean
        Private _Option8 As Boolean
        Private _Option9 As Boolean

        Sub Initialize()
            SetDefaults()
            _theBuffer = TELTANORClass.ProcessRequestForUSERSEC("PAF300", 1, 70)
            _theBuffer = _theBuffer.PadRight(50, " "c)
            FromString(_theBuffer)
        End Sub
        Private Sub SetDefaults()
            _theBuffer = Nothing
            ' These defaults match what an all-blank string would decode to, so skipping the
            ' decode for a blank buffer makes no difference to the flags.
            _Option1 = True
            _Option2 = True
            _Option3 = False
            _Option4 = False
            _Option5 = False
            _Option6 = False
            _Option7 = False
            _Option8 = False
            _Option9 = False
        End Sub
        Private Sub FromString(ByVal theString As String)
            _theBuffer = theString
            ' Unlike the other two structures, each branch here assigns both True and False, so
            ' the result depends only on the buffer, not on the earlier state.
            If Not String.IsNullOrEmpty(Strings.Trim(theString)) Then
                If _theBuffer.Substring(0, 1).ToUpper = " " Or _theBuffer.Substring(0, 1).ToUpper = "Y" Then
                    _Option1 = True
                Else
                    _Option1 = False
                End If
                If _theBuffer.Substring(1, 1).ToUpper = " " Or _theBuffer.Substring(1, 1).ToUpper = "Y" Then
                    _Option2 = True
                Else
                    _Option2 = False
                End If
                If _theBuffer.Substring(2, 1).ToUpper = "Y" Then
                    _Option3 = True
                Else
                    _Option3 = False
                End If
                If _theBuffer.Substring(3, 1).ToUpper = "Y" Then
                    _Option4 = True
                Else
                    _Option4 = False
                End If
                If _theBuffer.Substring(4, 1).ToUpper = "Y" Then
                    _Option5 = True
                Else
                    _Option5 = False
                End If
                If _theBuffer.Substring(5, 1).ToUpper = "Y" Then
                    _Option6 = True
                Else
                    _Option6 = False
                End If
                If _theBuffer.Substring(6, 1).ToUpper = "Y" Then
                    _Option7 = True
                Else
                    _Option7 = False
                End If
                If _theBuffer.Substring(7, 1).ToUpper = "Y" Then
                    _Option8 = True
                Else
                    _Option8 = False
                End If
                If _theBuffer.Substring(8, 1).ToUpper = "Y" Then
                    _Option9 = True
                Else
                    _Option9 = False
                End If
            End If
        End Sub
        Public ReadOnly Property Option1() As Boolean
            Get
                Return _Option1
            End Get
        End Property
        Public ReadOnly Property Option2() As Boolean
            Get
                Return _Option2
            End Get
        End Property
        Public ReadOnly Property Option3() As Boolean
            Get
                Return _Option3
            End Get
        End Property
        Public ReadOnly Property Option4() As Boolean
            Get
                Return _Option4
            End Get
        End Property
        Public ReadOnly Property Option5() As Boolean
            Get
                Return _Option5
            End Get
        End Property
        Public ReadOnly Property Option6() As Boolean
            Get
                Return _Option6
            End Get
        End Property
        Public ReadOnly Property Option7() As Boolean
            Get
                Return _Option7
            End Get
        End Property
        Public ReadOnly Property Option8() As Boolean
            Get
                Return _Option8
            End Get
        End Property
        Public ReadOnly Property Option9() As Boolean
            Get
                Return _Option9
            End Get
        End Property
    End Structure
#End Region

#Region "Audit Date Structure"
	''' <summary>
	''' Plain field holder with no logic; APPDateCurFY is its one shared instance.
	''' </summary>
	Friend Structure AppDatesType
		Dim fy_no As Int32
		Dim App_date As Date
		Dim fy_date_beg As Date
		Dim fy_date_end As Date
	End Structure

    ''' <summary>
    ''' One Boolean per screen code, each False until set.
    ''' </summary>
    Friend Structure DirtyRecs_Struct
        Dim ARS010 As Boolean
        Dim ARS020 As Boolean

    End Structure
#End Region

#Region "Tab Struct"
	''' <summary>
	''' One Integer per screen code, each starting at 0; the shared instance is TabStates.
	''' </summary>
	Friend Structure TabStates_Struct
		Dim ARS010 As Integer
		Dim ARS020 As Integer

	End Structure

#End Region

End Module
