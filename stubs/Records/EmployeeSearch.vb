' Stands in for the maker's employee search (TELTANORSystem.GUI.Employee): looks the employee up in the back end's data.
Imports System.Collections.Generic

Namespace TELTANORSystem.GUI.Employee

    ''' <summary>The employee search over the back end's employment rows (HRPXMN.EMPLOYMENT: Ssn, Dist, Name, AltId).</summary>
    Public Module EmployeeSearch
        Public Property SuppressProgressForEmpSearch As Boolean

        ''' <summary>The employees of the spec's district whose SSN (or alternate ID) is the spec's value; Nothing when none.</summary>
        Public Function Search(ByVal proxy As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, ByVal spec As EMPLOYEE_SEARCH_SPEC) As EMP_DATA()
            Dim value As String = Replace(Trim(spec.Value), "-", "")
            Dim column As String = If(spec.SearchCategory = EMP_SEARCH_CATEGORY.SearchByAlternateID, "AltId", "Ssn")
            Dim found As New List(Of EMP_DATA)
            For Each row As Dictionary(Of String, String) In StandIn.BackEnd.Table("HRPXMN.EMPLOYMENT")
                Dim key As String = Nothing
                If row.TryGetValue(column, key) AndAlso Trim(key) = value AndAlso (Len(Trim(spec.DISTRICT)) = 0 OrElse Val(row("Dist")) = Val(spec.DISTRICT)) Then
                    found.Add(New EMP_DATA With {.DISTRICT = row("Dist"), .SSN = row("Ssn"), .Name = row("Name"), .IsValidEmployee = True})
                End If
            Next
            If found.Count = 0 Then Return Nothing
            Return found.ToArray()
        End Function

        Public Function getDisplayedName(ByVal emp As TELTANORSystem.Employee) As String
            Return TELTANORSystem.Employee.getDisplayedName(emp)
        End Function
    End Module

End Namespace
