' Stands in for the maker's PERPAY record classes (master files and records of the HR/payroll
' database), QDBI layout; the widths are those the callers fix (district 2, codes, SSN 9, dates CCYYMMDD).
Imports StandIn

Namespace QSSSystem.Databases.PERPAY
    ''' <summary>A district; the TELTANORSystem class of the same name is this one.</summary>
    <Layout("No 2, Name 30")>
    Public Class DISTRICT : Inherits FixedRecord(Of TELTANORSystem.Databases.PERPAY.DISTRICT)
        Public No As String
        Public Name As String
    End Class
End Namespace

Namespace TELTANORSystem.Databases.PERPAY

    Public Class DISTRICT : Inherits QSSSystem.Databases.PERPAY.DISTRICT
    End Class

    <Layout("Dist 2, Code 2, Name 30")>
    Public Class M_BARG_UNIT : Inherits FixedRecord(Of M_BARG_UNIT)
        Public Dist, Code, Name As String
    End Class

    <Layout("Dist 2, Code 2, Name 30")>
    Public Class M_REPORT_CODE : Inherits FixedRecord(Of M_REPORT_CODE)
        Public Dist, Code, Name As String
    End Class

    <Layout("Dist 2, Code 2, Name 30")>
    Public Class M_CONTRACT_TYPE : Inherits FixedRecord(Of M_CONTRACT_TYPE)
        Public Dist, Code, Name As String
    End Class

    <Layout("Dist 2, Code 2, Name 30")>
    Public Class M_ABS_REASON : Inherits FixedRecord(Of M_ABS_REASON)
        Public Dist, Code, Name As String
    End Class

    <Layout("Dist 2, Code 2, Name 30, NameAbbr 10")>
    Public Class M_EMP_TYPE : Inherits FixedRecord(Of M_EMP_TYPE)
        Public Dist, Code, Name As String
        Public Property NameAbbr As String
    End Class

    <Layout("Dist 2, Code 2, Name 30, NameAbbr 10")>
    Public Class M_TERM_CODE : Inherits FixedRecord(Of M_TERM_CODE)
        Public Dist, Code, Name As String
        Public Property NameAbbr As String
    End Class

    <Layout("McgDiNo 2, McgGroup 4, McgName 30")>
    Public Class M_CONTROL_GROUP : Inherits FixedRecord(Of M_CONTROL_GROUP)
        Public McgDiNo, McgGroup, McgName As String
    End Class

    <Layout("No 2, Name 30")>
    Public Class M_PAY_CODE : Inherits FixedRecord(Of M_PAY_CODE)
        Public No, Name As String
    End Class

    <Layout("Code 2, Name 30")>
    Public Class M_PAY_TYPE : Inherits FixedRecord(Of M_PAY_TYPE)
        Public Code, Name As String
    End Class

    <Layout("No 4, Name 30")>
    Public Class VOL_DEDS : Inherits FixedRecord(Of VOL_DEDS)
        Public No, Name As String
    End Class

    <Layout("LvgDiNo 2, LvgCode 2, LvgName 30, LvgAbbrName 10, LvgAbbrBcktName(10) 10, LvgHrsDysFlag 1")>
    Public Class M_ABT_LV_GROUP : Inherits FixedRecord(Of M_ABT_LV_GROUP)
        Public LvgDiNo, LvgCode, LvgName, LvgAbbrName, LvgHrsDysFlag As String
        Public LvgAbbrBcktName(9) As String
    End Class

    <Layout("AcsDiNo 2, AcsCode 2, AcsAbbrName 10, AcsMonthInd(12) 1")>
    Public Class M_ABT_AC_SCHED : Inherits FixedRecord(Of M_ABT_AC_SCHED)
        Public AcsDiNo, AcsCode, AcsAbbrName As String
        Public AcsMonthInd(11) As String
    End Class

    <Layout("RocDiNo 2, RocCode 2, RocAbbrName 10")>
    Public Class M_ABT_ROLL_CODE : Inherits FixedRecord(Of M_ABT_ROLL_CODE)
        Public RocDiNo, RocCode, RocAbbrName As String
    End Class

    <Layout("MpbDiNo 2, MpbYrNo 2, MpbCode 2, MpbName 30")>
    Public Class M_PC_BONUS_CODE : Inherits FixedRecord(Of M_PC_BONUS_CODE)
        Public MpbDiNo, MpbYrNo, MpbCode, MpbName As String
    End Class

    ' Master files the pickers and the start read late-bound by Dist, Code and Name.
    <Layout("Dist 2, Code 2, Name 30")> Public Class M_RET_SYSTEM : Inherits FixedRecord(Of M_RET_SYSTEM)
        Public Dist, Code, Name As String
    End Class
    <Layout("Dist 2, Code 6, Name 30")> Public Class M_STA_DED_PROFLE : Inherits FixedRecord(Of M_STA_DED_PROFLE)
        Public Dist, Code, Name As String
    End Class
    <Layout("Dist 2, Code 4, Name 30")> Public Class M_SUBJECT : Inherits FixedRecord(Of M_SUBJECT)
        Public Dist, Code, Name As String
    End Class
    <Layout("Dist 2, Code 2, Name 30")> Public Class M_COMMENT_TYPE : Inherits FixedRecord(Of M_COMMENT_TYPE)
        Public Dist, Code, Name As String
    End Class
    <Layout("Dist 2, Code 4, Name 30")> Public Class M_PAF_CODES : Inherits FixedRecord(Of M_PAF_CODES)
        Public Dist, Code, Name As String
    End Class
    <Layout("Dist 2, Code 4, Name 30")> Public Class LOCATION : Inherits FixedRecord(Of LOCATION)
        Public Dist, Code, Name As String
    End Class

    <Layout("Code 4, Name 30")>
    Public Class M_CREDENTIAL : Inherits FixedRecord(Of M_CREDENTIAL)
        Public Code, Name As String
    End Class

    <Layout("CrmType 2, CrmCode 4, CrmName 30")>
    Public Class M_CRED_MASTERS : Inherits FixedRecord(Of M_CRED_MASTERS)
        Public CrmType, CrmCode, CrmName As String
    End Class

    <Layout("Dist 2, Code 6, Name 30")>
    Public Class M_JOB_CODE : Inherits FixedRecord(Of M_JOB_CODE)
        Public Dist, Code, Name As String
    End Class

    <Layout("MpsPaySched 6, MpsPaySchedDesc 30")>
    Public Class M_PAY_SCHEDULE : Inherits FixedRecord(Of M_PAY_SCHEDULE)
        Public MpsPaySched, MpsPaySchedDesc As String
    End Class

    <Layout("PpmLastCheckDate 8")>
    Public Class M_PAYROLL_MASTER : Inherits FixedRecord(Of M_PAYROLL_MASTER)
        Public PpmLastCheckDate As Date
    End Class

    ''' <summary>The employee's pay record; the program reads none of its fields.</summary>
    <Layout("")>
    Public Class PER_PAY : Inherits FixedRecord(Of PER_PAY)
    End Class

    <Layout("Calendar 4, Name 30")>
    Public Class D_CALENDAR : Inherits FixedRecord(Of D_CALENDAR)
        Public Calendar, Name As String
    End Class

    <Layout("Code 6, Name 30")>
    Public Class D_PC_POSITION : Inherits FixedRecord(Of D_PC_POSITION)
        Public Code, Name As String
    End Class

    <Layout("CdedDesc 60")>
    Public Class D_CRED_EXP_DESC : Inherits FixedRecord(Of D_CRED_EXP_DESC)
        Public CdedDesc As String
    End Class

    <Layout("EcrdSeqNo 2, EcrdCrCode 4, EcrdCertLevel 2, EcrdCertType 2, EcrdDocument 12, EcrdDateBegin 8, EcrdDateExpire 8, EcrdDateReg 8, EcrdDateOrig 8, EcrdAuthCode(12) 2, EcrdRenewCode(12) 2")>
    Public Class D_EMP_CRED : Inherits FixedRecord(Of D_EMP_CRED)
        Public EcrdSeqNo, EcrdCrCode, EcrdCertLevel, EcrdCertType, EcrdDocument As String
        Public EcrdDateBegin, EcrdDateExpire, EcrdDateReg, EcrdDateOrig As Date
        Public EcrdAuthCode(11), EcrdRenewCode(11) As String
    End Class

    <Layout("EcrcDate 8, EcrcComment 60")>
    Public Class D_EMP_CRED_COM : Inherits FixedRecord(Of D_EMP_CRED_COM)
        Public EcrcDate As Date
        Public EcrcComment As String
    End Class

    <Layout("EcrmSsn 9, EcrmLastName 20, EcrmFirstName 15, EcrmMidInit 1, EcrmBirthDate 8, EcrmHireDate 8, EcrmOrigHireDate 8, EcrmRehireDate 8, EcrmRegDate 8, EcrmCbestDate 8, EcrmCbestStat 1")>
    Public Class D_EMP_CRED_MAIN : Inherits FixedRecord(Of D_EMP_CRED_MAIN)
        Public EcrmSsn, EcrmLastName, EcrmFirstName, EcrmMidInit As String
        Public EcrmBirthDate, EcrmHireDate, EcrmOrigHireDate, EcrmRehireDate, EcrmRegDate, EcrmCbestDate As Date
        Public EcrmCbestStat As String
    End Class

    <Layout("EcrsSeqNo 2, EcrsSubjCode 4, EcrsSubjDesc 30, EcrsSubjType1 1, EcrsSubjType2 1")>
    Public Class D_EMP_CRED_SUBJ : Inherits FixedRecord(Of D_EMP_CRED_SUBJ)
        Public EcrsSeqNo, EcrsSubjCode, EcrsSubjDesc, EcrsSubjType1, EcrsSubjType2 As String
    End Class

    ''' <summary>A payroll batch; times are HP-format numbers (hhmmsstt), ids are user names.</summary>
    <Layout("PbcRefDist 2, PbcRefYear 2, PbcNo 4, PbcDesc 30, PbcPaySched 6, PbcPayrollBeg 2, PbcPayrollEnd 2, PbcStatus 1, " &
            "PbcDateOpen 8, PbcTimeOpen 8, PbcIdOpen 8, PbcDateClosed 8, PbcTimeClosed 8, PbcIdClosed 8, PbcDateReleased 8, PbcTimeReleased 8, PbcIdReleased 8, " &
            "PbcDateProcessed 8, PbcTimeProcessed 8, PbcIdProcessed 8, PbcDateMod 8, PbcTimeMod 8, PbcIdMod 8")>
    Public Class M_PAY_BATCH : Inherits FixedRecord(Of M_PAY_BATCH)
        Public PbcRefDist, PbcRefYear, PbcNo, PbcDesc, PbcPaySched, PbcPayrollBeg, PbcPayrollEnd, PbcStatus As String
        Public PbcDateOpen, PbcDateClosed, PbcDateReleased, PbcDateProcessed, PbcDateMod As Date
        Public PbcTimeOpen, PbcTimeClosed, PbcTimeReleased, PbcTimeProcessed, PbcTimeMod As Integer
        Public PbcIdOpen, PbcIdClosed, PbcIdReleased, PbcIdProcessed, PbcIdMod As String
    End Class

    ''' <summary>A site's part of a payroll batch; the key repeats (No2, RefDist2/3, RefYear2/3, Site3).</summary>
    <Layout("PbsRefDist 2, PbsRefYear 2, PbsNo 4, PbsSite 4, PbsRefDist2 2, PbsRefYear2 2, PbsNo2 4, PbsRefDist3 2, PbsRefYear3 2, PbsSite3 4, PbsStatus 1, PbsBalanceFlag 1, PbsType 1, " &
            "PbsDateOpen 8, PbsTimeOpen 8, PbsIdOpen 8, PbsDateClosed 8, PbsTimeClosed 8, PbsIdClosed 8, PbsDateReleased 8, PbsTimeReleased 8, PbsIdReleased 8, PbsDateProcessed 8, PbsTimeProcessed 8, PbsIdProcessed 8")>
    Public Class D_PAY_BATCH_SITE : Inherits FixedRecord(Of D_PAY_BATCH_SITE)
        Public PbsRefDist, PbsRefYear, PbsNo, PbsSite, PbsRefDist2, PbsRefYear2, PbsNo2, PbsRefDist3, PbsRefYear3, PbsSite3, PbsStatus, PbsBalanceFlag, PbsType As String
        Public PbsDateOpen, PbsDateClosed, PbsDateReleased, PbsDateProcessed As Date
        Public PbsTimeOpen, PbsTimeClosed, PbsTimeReleased, PbsTimeProcessed As Integer
        Public PbsIdOpen, PbsIdClosed, PbsIdReleased, PbsIdProcessed As String
    End Class

    <Layout("PbdCode 4, PbdSite 4, PbdAcctclass 30, PbdRateType 1, PbdRegularRate 10, PbdDegreeRate 10, PbdCertifiedRate 10, PbdHoursDay 5, PbdAllowOveride 1, PbdStatDedProfile 2, PbdPayType 1, PbdFieldNo(16) 2, PbdFieldValue(16) 10")>
    Public Class M_PAY_BATCH_DEF : Inherits FixedRecord(Of M_PAY_BATCH_DEF)
        Public PbdCode, PbdSite, PbdAcctclass, PbdRateType, PbdRegularRate, PbdDegreeRate, PbdCertifiedRate, PbdHoursDay, PbdAllowOveride, PbdStatDedProfile, PbdPayType As String
        Public PbdFieldNo(15) As Integer
        Public PbdFieldValue(15) As String
    End Class

    <Layout("PatAmDist 3, PatAmCode 8, PatAmName 30, PatAmAbbr 10")>
    Public Class M_ASSIGN_MASTER : Inherits FixedRecord(Of M_ASSIGN_MASTER)
        Public PatAmDist, PatAmCode, PatAmName, PatAmAbbr As String
    End Class

    <Layout("DiNo 3, FormatId 4, FormatName 30, ReportType 1, ReportSize 3, ActiveFlag 1")>
    Public Class PHST_M_DI_FORMAT : Inherits FixedRecord(Of PHST_M_DI_FORMAT)
        Public DiNo, FormatId, FormatName, ReportType, ReportSize, ActiveFlag As String
    End Class

    <Layout("DiNo 3, FormatId 4, LineIdArea 1, LineIdNo 2, FieldName 20, FieldTitle 30, FieldSize 2, FieldDivider 1, FieldJustify 1")>
    Public Structure PHST_D_FORMAT
        Public DiNo, FormatId, LineIdArea, LineIdNo, FieldName, FieldTitle As String
        Public FieldSize As Integer
        Public FieldDivider, FieldJustify As String
        Public Shared Function FromString(ByVal record As String, Optional ByVal serverDataType As String = "QDBI") As PHST_D_FORMAT
            Return CType(RecordLayout.Read(GetType(PHST_D_FORMAT), record), PHST_D_FORMAT)
        End Function
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function
    End Structure

    <Layout("MdyYear 4, MdyAuditId 8, MdyAuditDate 8, MdyAuditTime 8")>
    Public Class PHST_M_DI_YEAR : Inherits FixedRecord(Of PHST_M_DI_YEAR)
        Public MdyYear, MdyAuditId As String
        Public MdyAuditDate As Date
        Public MdyAuditTime As Integer
    End Class

    <Layout("ParmData 70")>
    Public Class PROG_OPTION : Inherits FixedRecord(Of PROG_OPTION)
        Public ParmData As String
    End Class

    <Layout("PyrcDiRepCycle 3, PyrcReportCycle 2, PyrcName 30")>
    Public Class PYH_M_REP_CYCLE : Inherits FixedRecord(Of PYH_M_REP_CYCLE)
        Public PyrcDiRepCycle, PyrcReportCycle, PyrcName As String
    End Class

    ' The pay-history rule records are structures: the program fills them without New.
    <Layout("PyprDiNo 3, PyprDiRepCycle 3, PyprReportCycle 2, PyprPayName 6, PyprDateStart 8, PyprDateEnd 8, PyprType 4")>
    Public Structure PYH_D_PAY_REP
        Public PyprDiNo, PyprDiRepCycle, PyprReportCycle, PyprPayName As String
        Public PyprDateStart, PyprDateEnd As Date
        Public PyprType As String
        Public Shared Function FromString(ByVal record As String, Optional ByVal serverDataType As String = "QDBI") As PYH_D_PAY_REP
            Return CType(RecordLayout.Read(GetType(PYH_D_PAY_REP), record), PYH_D_PAY_REP)
        End Function
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function
    End Structure

    <Layout("PysrDiPayName 3, PysrDiRepCycle 3, PysrReportCycle 2, PysrPayName 6, PysrSaveId 8, PysrDatePaid 8, PysrType 4")>
    Public Structure PYH_D_SAVE_REP
        Public PysrDiPayName, PysrDiRepCycle, PysrReportCycle, PysrPayName, PysrSaveId As String
        Public PysrDatePaid As Date
        Public PysrType As String
        Public Shared Function FromString(ByVal record As String, Optional ByVal serverDataType As String = "QDBI") As PYH_D_SAVE_REP
            Return CType(RecordLayout.Read(GetType(PYH_D_SAVE_REP), record), PYH_D_SAVE_REP)
        End Function
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function
    End Structure

End Namespace
