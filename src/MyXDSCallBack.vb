Option Strict Off
Imports System.Collections.Generic
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' XDS callback (registered with TELTANORGlobal.RegisterXDSCallBack): raises DoneGettingSettings
''' when the settings arrive and DoneGettingMasterFiles when the requested master files arrive.
''' </summary>
Public Class MyXDSCallBack

    Public Event DoneGettingSettings(ByVal sender As Object, ByVal settingsEntry() As QSSXDSProxy.SettingsEntryNET)
    Public Event DoneGettingMasterFiles(ByVal sender As Object, ByVal masterFiles As Dictionary(Of String, Dictionary(Of String, IMasterfileRetriever)))

    Public Sub SettingsDone(ByVal sender As Object, ByVal settingsEntry() As QSSXDSProxy.SettingsEntryNET)
        RaiseEvent DoneGettingSettings(sender, settingsEntry)
    End Sub

    Public Sub MasterFilesDone(ByVal sender As Object, ByVal masterFiles As Dictionary(Of String, Dictionary(Of String, IMasterfileRetriever)))
        RaiseEvent DoneGettingMasterFiles(sender, masterFiles)
    End Sub

End Class
