' Stands in for the maker's employee structures: TELTANORSystem.Employee (the employee a form shows),
' and the search structures of TELTANORSystem.GUI.Employee (search: EmployeeSearch.vb).
' One Employee name per calling file's Imports: the class sits in TELTANORSystem, the search in the
' TELTANORSystem.GUI.Employee namespace (frmCRISP.DisplayCodesAndToolbar.vb and frmCRISP.LoadAndSearch.vb import TELTANORSystem.GUI, not TELTANORSystem).

Namespace TELTANORSystem

    ''' <summary>An employee of a district, keyed by district and SSN.</summary>
    Public Class Employee
        Public Property DISTRICT As String
        Public Property SSN As String
        Public Property Name As String

        ''' <summary>Set while a caller shows its own progress for the employee's data.</summary>
        Public Shared Property SuppressProgressForEmpData As Boolean

        ''' <summary>District, "0" and SSN: the key the server files use.</summary>
        Public ReadOnly Property DI0SSNKey As String
            Get
                Return DISTRICT & "0" & SSN
            End Get
        End Property

        ''' <summary>The flat form of an employee, as a search returns it.</summary>
        Public Class EMP_DATA
            Public Property DISTRICT As String
            Public Property SSN As String
            Public Property Name As String
            Public Property IsValidEmployee As Boolean
        End Class

        Public Shared Function ToStructure(ByVal emp As Employee) As EMP_DATA
            Dim d As New EMP_DATA
            If emp IsNot Nothing Then
                d.DISTRICT = emp.DISTRICT
                d.SSN = emp.SSN
                d.Name = emp.Name
                d.IsValidEmployee = Len(Trim(emp.SSN)) > 0
            End If
            Return d
        End Function

        Public Shared Function FromStructure(ByVal data As EMP_DATA) As Employee
            If data Is Nothing Then Return Nothing
            Return New Employee With {.DISTRICT = data.DISTRICT, .SSN = data.SSN, .Name = data.Name}
        End Function

        Public Shared Function getDisplayedName(ByVal emp As Employee) As String
            If emp Is Nothing Then Return ""
            Return Trim(emp.Name)
        End Function

        Public Shared Function getDisplayedName(ByVal data As EMP_DATA) As String
            If data Is Nothing Then Return ""
            Return Trim(data.Name)
        End Function
    End Class

End Namespace

Namespace TELTANORSystem.GUI.Employee

    Public Enum EMP_SEARCH_CATEGORY
        SearchBySSN
        SearchByAlternateID
    End Enum

    Public Enum EMP_SEARCH_COVERAGE
        Employees
    End Enum

    Public Enum EMP_SEARCH_TYPE
        Advanced
    End Enum

    Public Enum EMP_TERM_FLAG
        Both
    End Enum

    ''' <summary>An employee found by a search.</summary>
    Public Class EMP_DATA
        Inherits TELTANORSystem.Employee.EMP_DATA
    End Class

    ''' <summary>What to search for.</summary>
    Public Class EMPLOYEE_SEARCH_SPEC
        Public Property DISTRICT As String
        Public Property EmpID As String
        Public Property FiscalYear As String
        Public Property Gender As TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.GENDERINFO
        Public Property Value As String
        Public Property SearchCategory As EMP_SEARCH_CATEGORY
        Public Property SearchCoverage As EMP_SEARCH_COVERAGE
        Public Property SearchType As EMP_SEARCH_TYPE
        Public Property TermFlag As EMP_TERM_FLAG
    End Class


End Namespace
