' Stand-in for the maker's XDS service (TELTANORSystem.TELTANORNetBase.QSSXDSProxy): user settings,
' USERSEC security and master files, answered from the in-process back end (StandIn.BackEnd).
Imports System.Reflection

Namespace TELTANORSystem.TELTANORNetBase

    Public Class QSSXDSProxy

        ''' <summary>One stored setting.</summary>
        Public Class SettingsEntryNET
            Public Section As String
            Public Key As String
            Public Value As String
        End Class

        Private Shared _settings As Dictionary(Of String, String)
        Private Shared _settingsUser As String
        Private Shared _clearSettings As Boolean
        Private Shared ReadOnly _settingUpdates As New List(Of KeyValuePair(Of String, String))
        Private Shared ReadOnly _requestedMF As New List(Of String)

        Private Shared Function Settings() As Dictionary(Of String, String)
            If _settings Is Nothing Then LoadSettings(TELTANORClass.UserName)
            Return _settings
        End Function

        Private Shared Sub LoadSettings(ByVal user As String)
            _settingsUser = user
            _settings = New Dictionary(Of String, String)(StandIn.BackEnd.Settings(user), StringComparer.OrdinalIgnoreCase)
        End Sub

        ''' <summary>Loads the user's settings and posts them to the XDS callback's SettingsDone (always, even none).</summary>
        Public Shared Sub GetSettings(ByVal user As String, ByVal app As String, ByVal modul As String, ByVal task As String)
            LoadSettings(user)
            Dim entries As New List(Of SettingsEntryNET)
            For Each setting As KeyValuePair(Of String, String) In _settings
                Dim parts() As String = Split(setting.Key, "|", 2)
                entries.Add(New SettingsEntryNET With {.Section = parts(0), .Key = parts(parts.Length - 1), .Value = setting.Value})
            Next
            TELTANORGlobal.Post(Sub()
                                    Dim cb As Object = TELTANORGlobal.XDSCallBack
                                    If cb IsNot Nothing Then cb.SettingsDone(Nothing, entries.ToArray)
                                End Sub)
        End Sub

        Public Shared Function SettingValue(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim value As String = Nothing
            If Settings().TryGetValue(section & "|" & key, value) Then Return value
            Return defaultValue
        End Function

        ''' <summary>Queues one setting for UpdateSettings.</summary>
        Public Shared Sub AddSettingsUpdate(ByVal section As String, ByVal key As String, ByVal value As String, ByVal description As String, Optional ByVal flag As Boolean = False)
            _settingUpdates.Add(New KeyValuePair(Of String, String)(section & "|" & key, value))
        End Sub

        ''' <summary>With clearAll True, UpdateSettings first deletes all of the user's settings.</summary>
        Public Shared Sub AddSettingsUpdate(ByVal section As String, ByVal key As String, ByVal value As String, ByVal clearAll As Boolean, Optional ByVal flag As Boolean = False)
            If clearAll Then
                _clearSettings = True
            Else
                _settingUpdates.Add(New KeyValuePair(Of String, String)(section & "|" & key, value))
            End If
        End Sub

        ''' <summary>Applies the queued updates and stores the user's settings in the back end.</summary>
        Public Shared Sub UpdateSettings()
            Dim values As Dictionary(Of String, String) = Settings()
            If _clearSettings Then values.Clear()
            For Each update As KeyValuePair(Of String, String) In _settingUpdates
                values(update.Key) = update.Value
            Next
            StandIn.BackEnd.SaveSettings(_settingsUser, values)
            _settingUpdates.Clear()
            _clearSettings = False
        End Sub

        ''' <summary>The user's USERSEC entries as records of the given record's type, keyed as the back end keys them (program(8) + suffix).</summary>
        Public Shared Function USERSECRequestAll(ByVal record As Object, ByVal dataType As String, ByRef notFound As Boolean) As Dictionary(Of String, IMasterfileRetriever)
            Dim result As New Dictionary(Of String, IMasterfileRetriever)
            For Each entry As KeyValuePair(Of String, String) In StandIn.BackEnd.UserSecurity(TELTANORClass.UserName)
                Dim fields As New Dictionary(Of String, String) From {{"Parms", entry.Value}}
                result(entry.Key) = MakeRecord(record.GetType, StandIn.RecordLayout.Format(record.GetType, fields), dataType)
            Next
            notFound = (result.Count = 0)
            Return result
        End Function

        ''' <summary>True (an error) when the user has no security entries.</summary>
        Public Shared Function SecurityRequestForModule(ByVal app As String, ByVal modul As String) As Boolean
            Return StandIn.BackEnd.UserSecurity(TELTANORClass.UserName).Count = 0
        End Function

        Public Shared Function SecurityRetrieveForModule(ByVal app As String, ByVal modul As String) As Boolean
            Return SecurityRequestForModule(app, modul)
        End Function

        ''' <summary>True (an error) when the user has no entry for the task.</summary>
        Public Shared Function SecurityRetrieveForTask(ByVal app As String, ByVal modul As String, ByVal task As String) As Boolean
            Return TELTANORClass.UserSecParms(task) Is Nothing
        End Function

        Public Shared Function SecurityRetrieveEnabledFlag(ByVal app As String, ByVal modul As String, ByVal task As String) As String
            Return If(TELTANORClass.UserSecParms(task) Is Nothing, "N", "Y")
        End Function

        Public Shared Function SecurityRetrieveTask_Option(ByVal app As String, ByVal modul As String, ByVal task As String, ByVal start As Integer, ByVal length As Integer, ByVal flag As Boolean) As String
            Return Mid(If(TELTANORClass.UserSecParms(task), "").PadRight(start + length - 1), start, length)
        End Function

        ''' <summary>Queues a master file (e.g. "PERPAY.DISTRICT") for GetRequestedMF.</summary>
        Public Shared Sub ADDMF(ByVal name As String, ByVal filter As String)
            If Not _requestedMF.Contains(name) Then _requestedMF.Add(name)
        End Sub

        ''' <summary>
        ''' Fetches every queued master file from the back end as records of TELTANORSystem.Databases.(name)
        ''' and posts them, keyed by the name as queued, to the XDS callback's MasterFilesDone.
        ''' </summary>
        Public Shared Sub GetRequestedMF()
            Dim dataType As String = TELTANORClass.SessionValue("ServerDataType")
            Dim masterFiles As New Dictionary(Of String, Dictionary(Of String, IMasterfileRetriever))
            For Each name As String In _requestedMF
                Dim recordType As Type = GetType(QSSXDSProxy).Assembly.GetType("TELTANORSystem.Databases." & name, True, True)
                Dim records As New Dictionary(Of String, IMasterfileRetriever)
                For Each row As KeyValuePair(Of String, String) In StandIn.BackEnd.MasterFile(name)
                    records(row.Key) = MakeRecord(recordType, row.Value, dataType)
                Next
                masterFiles(name) = records
            Next
            _requestedMF.Clear()
            TELTANORGlobal.Post(Sub()
                                    Dim cb As Object = TELTANORGlobal.XDSCallBack
                                    If cb IsNot Nothing Then cb.MasterFilesDone(Nothing, masterFiles)
                                End Sub)
        End Sub

        ''' <summary>A record object made by the record class's Shared FromString(record, dataType).</summary>
        Private Shared Function MakeRecord(ByVal recordType As Type, ByVal record As String, ByVal dataType As String) As IMasterfileRetriever
            Dim fromString As MethodInfo = recordType.GetMethod("FromString", BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy, Nothing, {GetType(String), GetType(String)}, Nothing)
            Return CType(fromString.Invoke(Nothing, New Object() {record, dataType}), IMasterfileRetriever)
        End Function

    End Class

End Namespace
