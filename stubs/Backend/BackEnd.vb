' Stands in for the maker's back end (the HR/payroll server programs and its settings, user-security
' and master-file service), which can't be had: an in-process back end over small tab-separated
' tables (stubs/data, copied to a runtime folder on first use). This file holds the tables, the
' session, settings, USERSEC, master files and REST; BackEnd.Requests.vb answers the socket requests.
Imports System.IO
Imports System.Text

Namespace StandIn

    ''' <summary>One reply message of the back end.</summary>
    Public Class Message
        Public Cmd, Opt, Status, RecSize, NumRecs, Info As String
        ''' <summary>True: the back end does not know the request.</summary>
        Public Timeout As Boolean
    End Class

    Partial Public Module BackEnd
        Private _Folder As String
        Private ReadOnly _Tables As New Dictionary(Of String, List(Of Dictionary(Of String, String)))(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _Headers As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Env RALVIDOR_RUNTIME, else the temp folder's RalviDor; on first use the data
        ''' files beside the library are copied to its data subfolder (files already there stay).</summary>
        Public Function RuntimeFolder() As String
            Dim folder As String = Environment.GetEnvironmentVariable("RALVIDOR_RUNTIME")
            If folder = "" Then folder = Path.Combine(Path.GetTempPath(), "RalviDor")
            If folder <> _Folder Then
                Dim target As String = Path.Combine(folder, "data")
                Directory.CreateDirectory(target)
                Dim source As String = Path.Combine(Path.GetDirectoryName(GetType(Message).Assembly.Location), "data")
                If Directory.Exists(source) Then
                    For Each f As String In Directory.GetFiles(source, "*.tsv")
                        If Not File.Exists(Path.Combine(target, Path.GetFileName(f))) Then File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
                    Next
                End If
                _Tables.Clear()
                _Headers.Clear()
                _Folder = folder
            End If
            Return folder
        End Function

        ''' <summary>The job log: one line per submitted job (number, program, command as received).</summary>
        Public Function JobLogPath() As String
            Return Path.Combine(RuntimeFolder(), "joblog.txt")
        End Function

        ''' <summary>The rows of data/&lt;name&gt;.tsv (runtime copy), by field name.</summary>
        Public Function Table(ByVal name As String) As List(Of Dictionary(Of String, String))
            Dim file As String = Path.Combine(RuntimeFolder(), "data", name & ".tsv")
            Dim rows As List(Of Dictionary(Of String, String)) = Nothing
            If _Tables.TryGetValue(name, rows) Then Return rows
            rows = New List(Of Dictionary(Of String, String))
            Dim header As New List(Of String)
            If IO.File.Exists(file) Then
                Dim lines() As String = IO.File.ReadAllLines(file, Encoding.UTF8)
                If lines.Length > 0 Then header.AddRange(Split(lines(0), vbTab))
                For i As Integer = 1 To lines.Length - 1
                    If lines(i) = "" Then Continue For
                    Dim cells() As String = Split(lines(i), vbTab)
                    Dim row As Dictionary(Of String, String) = NewRow()
                    For c As Integer = 0 To header.Count - 1
                        row(header(c)) = If(c < cells.Length, cells(c), "")
                    Next
                    rows.Add(row)
                Next
            End If
            _Tables(name) = rows
            _Headers(name) = header
            Return rows
        End Function

        ''' <summary>Writes the table back to its runtime copy (fields new to the table are added).</summary>
        Private Sub SaveTable(ByVal name As String)
            Dim rows As List(Of Dictionary(Of String, String)) = Table(name)
            Dim header As List(Of String) = _Headers(name)
            For Each row As Dictionary(Of String, String) In rows
                For Each k As String In row.Keys
                    If Not header.Contains(k, StringComparer.OrdinalIgnoreCase) Then header.Add(k)
                Next
            Next
            Dim sb As New StringBuilder(String.Join(vbTab, header) & vbLf)
            For Each row As Dictionary(Of String, String) In rows
                sb.Append(String.Join(vbTab, header.Select(Function(h) V(row, h).Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " "))) & vbLf)
            Next
            File.WriteAllText(Path.Combine(RuntimeFolder(), "data", name & ".tsv"), sb.ToString(), New UTF8Encoding(False))
        End Sub

        Private Function NewRow() As Dictionary(Of String, String)
            Return New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        End Function

        ''' <summary>A field of a row, "" when absent.</summary>
        Private Function V(ByVal row As Dictionary(Of String, String), ByVal field As String) As String
            Dim value As String = Nothing
            If row.TryGetValue(field, value) AndAlso value IsNot Nothing Then Return value
            Return ""
        End Function

        Private Function IsDistrict(ByVal field As String) As Boolean
            Return field.EndsWith("Dist", StringComparison.OrdinalIgnoreCase) OrElse field.EndsWith("DiNo", StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function IsYear(ByVal field As String) As Boolean
            Return field.EndsWith("Year", StringComparison.OrdinalIgnoreCase) OrElse field.EndsWith("YrNo", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>True when the row's fields hold the wanted values (field, value, field, value ...).
        ''' Districts compare as numbers ("05" = "005"), years by their last two digits ("24" = "2024"),
        ''' the rest trimmed and case-blind. A blank wanted value matches every row unless strict.</summary>
        Private Function Matches(ByVal row As Dictionary(Of String, String), ByVal strict As Boolean, ByVal crit() As String) As Boolean
            For i As Integer = 0 To crit.Length - 2 Step 2
                Dim want As String = Trim(crit(i + 1))
                If want = "" AndAlso Not strict Then Continue For
                Dim have As String = Trim(V(row, crit(i)))
                If IsDistrict(crit(i)) Then
                    If Val(have) <> Val(want) Then Return False
                ElseIf IsYear(crit(i)) Then
                    If Right(have, 2) <> Right(want, 2) Then Return False
                ElseIf Not String.Equals(have, want, StringComparison.OrdinalIgnoreCase) Then
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>The rows of the table that match the key fields of a request (blank keys match all).</summary>
        Private Function Find(ByVal name As String, ByVal ParamArray crit() As String) As List(Of Dictionary(Of String, String))
            Return Table(name).Where(Function(r) Matches(r, False, crit)).ToList()
        End Function

        ''' <summary>Replaces the rows that match the key exactly by the given rows and stores the table.</summary>
        Private Sub Replace(ByVal name As String, ByVal rows As IEnumerable(Of Dictionary(Of String, String)), ByVal ParamArray crit() As String)
            Dim t As List(Of Dictionary(Of String, String)) = Table(name)
            t.RemoveAll(Function(r) Matches(r, True, crit))
            t.AddRange(rows)
            SaveTable(name)
        End Sub

        ''' <summary>The record class of a table named like an ADDMF name ("PERPAY.M_BARG_UNIT").</summary>
        Private Function RecordType(ByVal name As String) As Type
            Return If(Type.GetType("TELTANORSystem.Databases." & name), Type.GetType("TELTANORNetDatabases." & name))
        End Function

        ''' <summary>Session values (session.tsv: Key, Value); ServerDate is today when left blank.</summary>
        Public Function Session() As Dictionary(Of String, String)
            Dim values As Dictionary(Of String, String) = NewRow()
            For Each r As Dictionary(Of String, String) In Table("session")
                values(V(r, "Key")) = V(r, "Value")
            Next
            If V(values, "ServerDate") = "" Then values("ServerDate") = Date.Today.ToString("yyyyMMdd")
            Return values
        End Function

        ''' <summary>The user's saved settings (settings.tsv), keyed SECTION|KEY.</summary>
        Public Function Settings(ByVal user As String) As Dictionary(Of String, String)
            Dim values As Dictionary(Of String, String) = NewRow()
            For Each r As Dictionary(Of String, String) In Table("settings").Where(Function(x) Matches(x, True, {"User", user}))
                values(V(r, "Section") & "|" & V(r, "Key")) = V(r, "Value")
            Next
            Return values
        End Function

        ''' <summary>Stores the given settings (SECTION|KEY -> value) for the user.</summary>
        Public Sub SaveSettings(ByVal user As String, ByVal values As Dictionary(Of String, String))
            ' The caller hands the user's whole set, so it replaces what was stored (a clear empties it).
            Table("settings").RemoveAll(Function(r) Matches(r, True, {"User", user}))
            For Each kv As KeyValuePair(Of String, String) In values
                Dim parts() As String = Split(kv.Key, "|", 2)
                Dim row As Dictionary(Of String, String) = NewRow()
                row("User") = user
                row("Section") = parts(0)
                row("Key") = If(parts.Length > 1, parts(1), "")
                row("Value") = If(kv.Value, "")
                Table("settings").Add(row)
            Next
            SaveTable("settings")
        End Sub

        ''' <summary>The user's USERSEC entries (usersec.tsv): program (with suffix) -> parameter string.</summary>
        Public Function UserSecurity(ByVal user As String) As Dictionary(Of String, String)
            Dim values As Dictionary(Of String, String) = NewRow()
            For Each r As Dictionary(Of String, String) In Table("usersec").Where(Function(x) Matches(x, True, {"User", user}))
                values(V(r, "Program")) = V(r, "Parms")
            Next
            Return values
        End Function

        ''' <summary>The records of an ADDMF name, each keyed by its leading fields up to and including
        ''' the first one that is neither a district nor a year (DISTRICT by No, controls groups by
        ''' district and group).</summary>
        Public Function MasterFile(ByVal name As String) As List(Of KeyValuePair(Of String, String))
            Dim result As New List(Of KeyValuePair(Of String, String))
            Dim t As Type = RecordType(name)
            If t Is Nothing Then Return result
            For Each r As Dictionary(Of String, String) In Table(name)
                Dim key As String = ""
                For Each h As String In _Headers(name)
                    key &= Trim(V(r, h))
                    If Not IsDistrict(h) AndAlso Not IsYear(h) Then Exit For
                Next
                result.Add(New KeyValuePair(Of String, String)(key, RecordLayout.Format(t, r)))
            Next
            Return result
        End Function

        ''' <summary>REST: /XPIR/GetXPIRHdrRecs/ filters the XPIR headers by district, year (by its last two
        ''' digits, as the client sends "24" for 2024) or paid-date range and IncludeProcessed. Other routes have no rows.</summary>
        Public Function RestQuery(ByVal route As String, ByVal query As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
            If Not route.Trim("/"c).Equals("XPIR/GetXPIRHdrRecs", StringComparison.OrdinalIgnoreCase) Then Return New List(Of Dictionary(Of String, String))
            Dim q As Dictionary(Of String, String) = NewRow()
            For Each kv As KeyValuePair(Of String, String) In query
                q(kv.Key) = If(kv.Value, "")
            Next
            Return Table("XPIR.HDR").Where(Function(r) Val(V(r, "DiNo")) = Val(V(q, "DiNo")) _
                AndAlso InRange(Val(V(r, "YrNo")) Mod 100, V(q, "YrNoFrom"), V(q, "YrNoTo"), Function(s) Val(s) Mod 100) _
                AndAlso InRange(AsDate(V(r, "DatePaid")).Ticks, V(q, "DatePaidFrom"), V(q, "DatePaidTo"), Function(s) AsDate(s).Ticks) _
                AndAlso (V(r, "ProcessedDate") = "" OrElse V(q, "IncludeProcessed").ToUpper.StartsWith("T") OrElse V(q, "IncludeProcessed").ToUpper = "Y")) _
                .Select(Function(r) New Dictionary(Of String, String)(r)).ToList()
        End Function

        Private Function InRange(ByVal value As Double, ByVal low As String, ByVal high As String, ByVal conv As Func(Of String, Double)) As Boolean
            Return (Trim(low) = "" OrElse value >= conv(low)) AndAlso (Trim(high) = "" OrElse value <= conv(high))
        End Function

        Private Function AsDate(ByVal text As String) As Date
            Dim d As Date
            If Date.TryParseExact(Trim(text), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Date.TryParse(text, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d)
            Return d
        End Function

    End Module

End Namespace
