' Stands in for the maker's REST client library (TELTANORNetRestClients): the route and the query
' object's fields go to the in-process stand-in back end (no address, no network), whose rows fill
' the result objects. Values travel as text: dates yyyy-MM-dd, booleans True/False.
Imports System.Reflection

Namespace TELTANORNetRestClients

    Public Class WebApiSyncCalls(Of T As New)

        ''' <summary>Fills list with the route's rows for the query; errMsg is "" on success, else the reason.</summary>
        Public Sub GetListFromQuery(Of TQuery)(ByVal route As String, ByRef list As List(Of T), ByRef errMsg As String, ByVal query As TQuery)
            Try
                Dim fields As New Dictionary(Of String, String)
                For Each p As PropertyInfo In GetType(TQuery).GetProperties()
                    Dim v As Object = p.GetValue(query, Nothing)
                    If v Is Nothing Then Continue For
                    fields(p.Name) = If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd"), CStr(v))
                Next
                Dim result As New List(Of T)
                For Each row As Dictionary(Of String, String) In StandIn.BackEnd.RestQuery(route, fields)
                    Dim item As New T
                    For Each p As PropertyInfo In GetType(T).GetProperties()
                        Dim text As String = Nothing
                        If Not row.TryGetValue(p.Name, text) Then Continue For
                        Dim kind As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                        If Trim(text) = "" AndAlso kind IsNot GetType(String) Then Continue For
                        p.SetValue(item, If(kind Is GetType(Date), CObj(Date.Parse(text, Globalization.CultureInfo.InvariantCulture)), Convert.ChangeType(text, kind, Globalization.CultureInfo.InvariantCulture)), Nothing)
                    Next
                    result.Add(item)
                Next
                list = result
                errMsg = ""
            Catch ex As Exception
                errMsg = ex.Message
            End Try
        End Sub

    End Class

End Namespace

Namespace TELTANORNetRestClients.DTO.HRSPay.Talrabex

    ''' <summary>The XPIR header query: district, then a year range or a paid-date range.</summary>
    Public Class GetXPIRHDRRecsDTO
        Public Property DiNo As Integer
        Public Property YrNoFrom As Integer?
        Public Property YrNoTo As Integer?
        Public Property DatePaidFrom As Date?
        Public Property DatePaidTo As Date?
        Public Property IncludeProcessed As Boolean
    End Class

    ''' <summary>One XPIR header.</summary>
    Public Class ReturnXPIRHdrRecsDTO
        Public Property Id As Integer
        Public Property DiNo As Integer
        Public Property YrNo As Integer
        Public Property DatePaid As Date
        Public Property PayName As String
        Public Property ProcessedDate As Date?
    End Class

End Namespace
