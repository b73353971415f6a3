' Stands in for the maker's GLDSYS, SYSCTL, QSSCUSTM and BENMGT record classes, the QSSSystem twins
' and the employee list record (TELTANORNetDatabases.Employee), QDBI layout.
Imports StandIn

Namespace QSSSystem.Databases.GLDSYS
    ''' <summary>A district's account structure (AcNoFields fields: id, length, type A/N, delimiter).</summary>
    <Layout("No 2, AcctTitle 30, AcNoFields 2, AcctclassLen 2, AcFieldId(16) 4, AcFieldLen(16) 2, AcFieldType(16) 1, AcFieldDelim(16) 1")>
    Public Class DISTRICT : Inherits FixedRecord(Of TELTANORSystem.Databases.GLDSYS.DISTRICT)
        Public No, AcctTitle As String
        Public AcNoFields, AcctclassLen As Integer
        Public AcFieldId(15) As String
        Public AcFieldLen(15) As Integer
        Public AcFieldType(15), AcFieldDelim(15) As String
    End Class

    <Layout("FieldMnemonic 2")>
    Public Class M_FIELD_MASTER : Inherits FixedRecord(Of TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER)
        Public FieldMnemonic As String
    End Class
End Namespace

Namespace TELTANORSystem.Databases.GLDSYS
    Public Class DISTRICT : Inherits QSSSystem.Databases.GLDSYS.DISTRICT
    End Class
    Public Class M_FIELD_MASTER : Inherits QSSSystem.Databases.GLDSYS.M_FIELD_MASTER
    End Class
    <Layout("")> Public Class CSSF_OPTION : Inherits FixedRecord(Of CSSF_OPTION)
    End Class
    <Layout("")> Public Class PROGRAM_OPTION : Inherits FixedRecord(Of PROGRAM_OPTION)
    End Class
    ' Declared by the program, never filled.
    Public Class CA_FIELD_DEF
    End Class
    Public Class D_AR_EXPECTED
    End Class
    Public Class D_AR_RECEIVED
    End Class
    Public Class ODOMETER
    End Class
End Namespace

Namespace TELTANORSystem.Databases.BENMGT
    <Layout("BbsDist 2, BbsStatus 2, BbsName 30")>
    Public Class M_BEN_STATUS : Inherits FixedRecord(Of M_BEN_STATUS)
        Public BbsDist, BbsStatus, BbsName As String
    End Class
    <Layout("BpcDist 2, BpcPlan 4, BpcName 30")>
    Public Class M_PLAN_CODE : Inherits FixedRecord(Of M_PLAN_CODE)
        Public BpcDist, BpcPlan, BpcName As String
    End Class
    <Layout("BlcDist 2, BlcLevel 2, BlcName 30")>
    Public Class M_LEVEL_CODE : Inherits FixedRecord(Of M_LEVEL_CODE)
        Public BlcDist, BlcLevel, BlcName As String
    End Class
    <Layout("BpkDist 2, BpkPackage 4, BpkName 30")>
    Public Class M_PACKAGE_CODE : Inherits FixedRecord(Of M_PACKAGE_CODE)
        Public BpkDist, BpkPackage, BpkName As String
    End Class
    <Layout("BdcDist 2, BdcCode 2, BdcName 30")> Public Class M_DEPENDENT_CODE : Inherits FixedRecord(Of M_DEPENDENT_CODE)
        Public BdcDist, BdcCode, BdcName As String
    End Class
End Namespace

Namespace TELTANORSystem.Databases.SYSCTL
    <Layout("McpgSysId 2, McpgSystemId 2, McpgProg 8, McpgDesc 30, McpgJcwName 8, McpgAutoSetFlag 1, McpgAuditId 8, McpgAuditDate 8, McpgAuditTime 8")>
    Public Structure D_PROGRAM
        Public McpgSysId, McpgSystemId, McpgProg, McpgDesc, McpgJcwName, McpgAutoSetFlag, McpgAuditId As String
        Public McpgAuditDate As Date
        Public McpgAuditTime As Integer
        Public Shared Function FromString(ByVal record As String, Optional ByVal serverDataType As String = "QDBI") As D_PROGRAM
            Return CType(RecordLayout.Read(GetType(D_PROGRAM), record), D_PROGRAM)
        End Function
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function
    End Structure

    <Layout("McrsRuleSet 1, McrsSysId 2, McrsProg 8, McrsRuleSet2 1, McrsSysId1 2, McrsSysId2 2, McrsSystemId 2, McrsProgName 30, McrsBeginDi 2, McrsEndDi 2, " &
            "McrsOutputFormat 1, McrsBanner 1, McrsSeparateDi 1, McrsDuplex 1, McrsDiPage 1, McrsPrnCopies 3, McrsPrnPri 2, McrsPrnDev 8, McrsPrnFile 8, McrsUser 8, McrsAcct 8, " &
            "McrsGroupName 8, McrsBannerName 20, McrsPrnForms 8, McrsPrnEnv 8, McrsAuditId 8, McrsAuditDate 8, McrsAuditTime 8")>
    Public Class D_RULE_SET : Inherits FixedRecord(Of D_RULE_SET)
        Public McrsRuleSet, McrsSysId, McrsProg, McrsRuleSet2, McrsSysId1, McrsSysId2, McrsSystemId, McrsProgName, McrsBeginDi, McrsEndDi As String
        Public McrsOutputFormat, McrsBanner, McrsSeparateDi, McrsDuplex, McrsDiPage, McrsPrnCopies, McrsPrnPri, McrsPrnDev, McrsPrnFile, McrsUser, McrsAcct As String
        Public McrsGroupName, McrsBannerName, McrsPrnForms, McrsPrnEnv, McrsAuditId As String
        Public McrsAuditDate As Date
        Public McrsAuditTime As Integer
    End Class

    ''' <summary>A system ID (a structure: the program fills it without New).</summary>
    <Layout("McsySystemId 2, McsySystemName 30, McsyGroup 8")>
    Public Structure M_SYSTEM_ID
        Public McsySystemId, McsySystemName, McsyGroup As String
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function
    End Structure
End Namespace

Namespace TELTANORSystem.Databases.QSSCUSTM
    ''' <summary>A user-security entry: the parameter string of one program for the user.</summary>
    <Layout("Parms 256")>
    Public Class USERSEC256 : Inherits FixedRecord(Of USERSEC256)
        Public Parms As String
        Public Sub New()
        End Sub
        ''' <summary>An entry read from a record; Nothing gives a blank entry.</summary>
        Public Sub New(ByVal record As String)
            If record IsNot Nothing Then RecordLayout.Fill(Me, record)
        End Sub
    End Class
End Namespace

Namespace TELTANORNetDatabases.Employee
    ''' <summary>A saved employee list of the user (file name and description).</summary>
    <Layout("ListFileName 10, Description 40")>
    Public Class EMPLOYEE_LIST : Inherits FixedRecord(Of EMPLOYEE_LIST)
        Public ListFileName, Description As String
    End Class
End Namespace
