Option Strict Off
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketStates
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy
Imports System.Reflection
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORErrorLogging
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORSettings
Imports TELTANORSystem.TELTANORNetControls.TELTANORControls
Imports TELTANORSystem.TELTANORNetDatabases
Imports TELTANORSystem.TELTANORNetShared.TELTANORShared
Imports TELTANORSystem.TELTANORNetShared.TELTANORSharedData
Imports TELTANORSystem.TELTANORNetShared
Partial Module EntryPoint

    ''' <summary>
    ''' Encrypts or decrypts the part of a record that follows a fixed-length header, in place, by
    ''' XORing each character with a byte from VB's Rnd generator. Because XOR undoes itself,
    ''' running the same byte stream over the text again restores it. Decryption only gets the same
    ''' bytes because the key is rebuilt from header characters 2 to lngRecHeaderLen, which this
    ''' function never changes. The first header character marks the state: "~" means encrypted, and
    ''' it is set to "N" after decryption.
    ''' </summary>
    Private Function StringEncrypt(ByVal booEncrypt As Boolean, ByVal strData As String, ByVal lngRecHeaderLen As Long) As String

        Dim intASCNum As Integer
        Dim lngLengthData As Long
        Dim intCurLen As Integer
        ' Weighted sum from ConvertPassKey, used only to seed Rnd. The value Rnd returns is then
        ' written into it, but nothing reads it after that.
        Dim lngPassKeyVal As Long

        'FORMAT NEW
        If strData.Length < lngRecHeaderLen + 1 Then
            ' The string has nothing beyond the header to transform, so it comes back unchanged,
            ' marker included. For example, with a header length of 3, any string of 3 or fewer
            ' characters returns here.
            StringEncrypt = strData
            Exit Function
        ElseIf Left(strData, 1) <> "~" And Not booEncrypt Then
            ' A request to decrypt a record whose marker is not "~" is treated as already plain
            ' text and returned untouched. Encryption has no matching check.
            StringEncrypt = strData
            Exit Function
        End If

        If booEncrypt Then
            ' The marker is written before the key is read. Mid only takes the key from position 2
            ' onward, so the marker never feeds into the key, and encrypting and decrypting derive
            ' the same seed.
            Mid(strData, 1, 1) = "~"
        Else
            Mid(strData, 1, 1) = "N"
        End If

        ' The key is header characters 2 through lngRecHeaderLen. With a header length of 3 and
        ' the record "~AB...", the key is "AB". A header length of 1 gives an empty key, which
        ' ConvertPassKey turns into 1.
        lngPassKeyVal = ConvertPassKey(Mid(strData, 2, lngRecHeaderLen - 1))
        ' Calling Rnd with a negative argument reseeds the generator, so every later Rnd() call in
        ' the loop follows a sequence fixed by the key. The same key therefore always gives the
        ' same XOR bytes, and that is what makes decryption work.
        lngPassKeyVal = Rnd(-lngPassKeyVal)

        ' Any exception inside the loop is swallowed. The string is then returned with only the
        ' characters handled so far transformed.
        Try
            ' Positions are 1-based for Mid. The loop starts just after the header and runs to the
            ' last character.
            For lngLengthData = lngRecHeaderLen + 1 To strData.Length

                ' Int(Rnd() * 256) gives a whole number from 0 to 255, since Rnd() returns a value
                ' at least 0 and below 1. One value is drawn per character, in order.
                intCurLen = CType(Int(Rnd() * 256), Integer)
                ' The character code is XORed with the drawn byte. For example, "A" (65) XOR 3
                ' gives 66, and 66 XOR 3 gives 65 again when the same byte comes up during
                ' decryption.
                intASCNum = Asc(Mid(strData, lngLengthData, 1)) Xor intCurLen
                ' The Mid statement replaces one character in the local copy of strData. strData
                ' is passed ByVal, so the caller's string is not changed, and the result comes
                ' back only through the return value.
                Mid(strData, lngLengthData, 1) = Chr(intASCNum)

            Next lngLengthData
        Catch ex As Exception

        End Try

        ' Returns the record with its new marker and its transformed body. The header characters
        ' after the marker are left as they were.
        StringEncrypt = strData

    End Function

    ''' <summary>
    ''' Turns the header key text into a number for seeding Rnd. Each character code is weighted by
    ''' its 1-based position and added to a starting total of 1.
    ''' </summary>
    Private Function ConvertPassKey(ByVal Key As String) As Long

        Dim i As Integer
        Dim total As Long
        Dim intVal As Integer

        'MODIFIED - Updated security
        Key = LCase(Key)

        ' Starting at 1 means an empty key gives 1 rather than 0. The seed then passed to Rnd is
        ' -1.
        total = 1

        ' Substring is 0-based here, unlike the Mid calls in StringEncrypt, so the loop runs from
        ' 0 to Length - 1.
        For i = 0 To (Key.Length - 1)
            intVal = i + 1
            ' Worked example for "ab": 1 + 1*97 + 2*98 = 294. Because the key is lowercased first,
            ' "AB" and "ab" give the same total and so the same XOR stream.
            total = total + (intVal * Asc(Key.Substring(i, 1)))
        Next i

        ConvertPassKey = total

    End Function

    'MODIFIED: Xml Login
    Private Sub _XDSCB_DoneGettingSettings(ByVal sender As Object, ByVal settingsEntry() As TELTANORSystem.TELTANORNetBase.QSSXDSProxy.SettingsEntryNET) Handles _XDSCB.DoneGettingSettings

        ' A Static local keeps its value across calls. Only the first DoneGettingSettings event
        ' loads the settings, and any later raise of the event does nothing.
        Static doneGettingSettings As Boolean = False

        If Not doneGettingSettings Then

            'Initialize Settings
            settingsPYCX = SettingValue("GENERAL", "PYC010FormLocationX", Nothing)
            ' These PYC010 form position and size values are read with Nothing as the fallback
            ' argument. Every other setting here passes a numeric fallback as a string.
            settingsPYCY = SettingValue("GENERAL", "PYC010FormLocationY", Nothing)
            settingsPYCWidth = SettingValue("GENERAL", "PYC010FormWidth", Nothing)
            settingsPYCHeight = SettingValue("GENERAL", "PYC010FormHeight", Nothing)
            'RC Grid widths
            settingsGridRCRepCycleWidth = SettingValue("GENERAL", "PYC010RCRepCycleWidth", CType(150, String))
            ' Each grid column width is read from the GENERAL section, with the width shown in the
            ' code passed as the fallback argument. Integers such as 300 are passed through
            ' CType(..., String) because the fallback is given as text.
            settingsGridRCDescWidth = SettingValue("GENERAL", "PYC010RCDescWidth", CType(300, String))
            'Rules Grid Columns
            settingsGridRulesRepCycleWidth = SettingValue("GENERAL", "PYC010RulesRepCycleWidth", CType(125, String))
            settingsGridRulesDescWidth = SettingValue("GENERAL", "PYC010RulesDescWidth", CType(190, String))
            settingsGridRulesPayNameWidth = SettingValue("GENERAL", "PYC010RulesPayNameWidth", CType(85, String))
            settingsGridRulesStartDateWidth = SettingValue("GENERAL", "PYC010RulesStartDateWidth", CType(90, String))
            settingsGridRulesEndDateWidth = SettingValue("GENERAL", "PYC010RulesEndDateWidth", CType(90, String))
            settingsGridRulesTypeWidth = SettingValue("GENERAL", "PYC010RulesTypeWidth", CType(65, String))
            'ID Grid widths
            settingsGridIDRepCycleWidth = SettingValue("GENERAL", "PYC010IDRepCycleWidth", CType(125, String))
            settingsGridIDDescWidth = SettingValue("GENERAL", "PYC010IDDescWidth", CType(190, String))
            settingsGridIDSaveIDWidth = SettingValue("GENERAL", "PYC010IDSaveIDWidth", CType(90, String))
            settingsGridIDPaidDateWidth = SettingValue("GENERAL", "PYC010IDPaidDateWidth", CType(90, String))
            settingsGridIDPayNameWidth = SettingValue("GENERAL", "PYC010IDPayNameWidth", CType(85, String))
            settingsGridIDTypeWidth = SettingValue("GENERAL", "PYC010IDTypeWidth", CType(65, String))

            'PRODUCT Form Settings
            settingsPAT030FormWidth = SettingValue("GENERAL", "PAT030FormWidth", CType(530, String))
            settingsPAT030FormHeight = SettingValue("GENERAL", "PAT030FormHeight", CType(500, String))
            ' X and Y are read with 0 as the fallback argument.
            settingsPAT030FormX = SettingValue("GENERAL", "PAT030FormX", CType(0, String))
            settingsPAT030FormY = SettingValue("GENERAL", "PAT030FormY", CType(0, String))
            settingsPAT030FlagWidth = SettingValue("GENERAL", "PAT030FlagWidth", CType(100, String))
            settingsPAT030CodeWidth = SettingValue("GENERAL", "PAT030CodeWidth", CType(360, String))

            'PSA Form Settings
            settingsPAT010FormWidth = SettingValue("GENERAL", "PAT010FormWidth", CType(400, String))
            settingsPAT010FormHeight = SettingValue("GENERAL", "PAT010FormHeight", CType(500, String))
            settingsPAT010FormX = SettingValue("GENERAL", "PAT010FormX", CType(0, String))
            settingsPAT010FormY = SettingValue("GENERAL", "PAT010FormY", CType(0, String))
            settingsPAT010CodeWidth = SettingValue("GENERAL", "PAT010CodeWidth", CType(75, String))
            settingsPAT010NameWidth = SettingValue("GENERAL", "PAT010NameWidth", CType(165, String))
            settingsPAT010AbbrWidth = SettingValue("GENERAL", "PAT010AbbrWidth", CType(85, String))

            'ORGANIZATION Form Settings (ORG030 & ORG020)
            settingsPAT040FormWidth = SettingValue("GENERAL", "PAT040FormWidth", CType(591, String))
            settingsPAT040FormHeight = SettingValue("GENERAL", "PAT040FormHeight", CType(558, String))
            settingsPAT040FormX = SettingValue("GENERAL", "PAT040FormX", CType(0, String))
            settingsPAT040FormY = SettingValue("GENERAL", "PAT040FormY", CType(0, String))
            settingsPAT040FlagWidth = SettingValue("GENERAL", "PAT040FlagWidth", CType(100, String))
            settingsPAT040CodeWidth = SettingValue("GENERAL", "PAT040CodeWidth", CType(360, String))

            'JH0010 Form Settings
            settingsJH0010FormWidth = SettingValue("GENERAL", "JH0010FormWidth", CType(944, String))
            settingsJH0010FormHeight = SettingValue("GENERAL", "JH0010FormHeight", CType(788, String))
            settingsJH0010FormX = SettingValue("GENERAL", "JH0010FormX", CType(0, String))
            settingsJH0010FormY = SettingValue("GENERAL", "JH0010FormY", CType(0, String))
            settingsJH0010FieldNumWidth = SettingValue("GENERAL", "JH0010FieldNumWidth", CType(50, String))
            ' The value stored in settingsJH0010FieldNameWidth is read under the key
            ' "JH0010NameWidth". Any code that saves this setting has to use that same key for the
            ' stored value to be read back here.
            settingsJH0010FieldNameWidth = SettingValue("GENERAL", "JH0010NameWidth", CType(138, String))
            settingsJH0010TitleWidth = SettingValue("GENERAL", "JH0010TitleWidth", CType(95, String))
            settingsJH0010LineWidth = SettingValue("GENERAL", "JH0010LineWidth", CType(30, String))
            settingsJH0010SizeWidth = SettingValue("GENERAL", "JH0010SizeWidth", CType(30, String))
            settingsJH0010DateDivWidth = SettingValue("GENERAL", "JH0010DateDivWidth", CType(80, String))
            settingsJH0010JustifyWidth = SettingValue("GENERAL", "JH0010JustifyWidth", CType(80, String))

            'PRINTER MANAGER
            settingsPRD010FormWidth = SettingValue("GENERAL", "PRD010FormWidth", CType(944, String))
            ' The PRINTER MANAGER form uses the same fallback size as JH0010, 944 by 788.
            settingsPRD010FormHeight = SettingValue("GENERAL", "PRD010FormHeight", CType(788, String))
            settingsPRD010FormX = SettingValue("GENERAL", "PRD010FormX", CType(0, String))
            settingsPRD010FormY = SettingValue("GENERAL", "PRD010FormY", CType(0, String))
            settingsPRD010IDIDWidth = SettingValue("GENERAL", "PRD010IDIDWidth", CType(80, String))
            settingsPRD010IDDescWidth = SettingValue("GENERAL", "PRD010IDDescWidth", CType(250, String))
            settingsPRD010IDGroupWidth = SettingValue("GENERAL", "PRD010IDGroupWidth", CType(80, String))
            settingsPRD010PRProgramWidth = SettingValue("GENERAL", "PRD010PRProgramWidth", CType(70, String))
            settingsPRD010PRDescWidth = SettingValue("GENERAL", "PRD010PRDescWidth", CType(185, String))
            settingsPRD010PRJCWWidth = SettingValue("GENERAL", "PRD010PRJCWWidth", CType(96, String))
            settingsPRD010PRAutoWidth = SettingValue("GENERAL", "PRD010PRAutoWidth", CType(56, String))
            settingsPRD010RSDIFromWidth = SettingValue("GENERAL", "PRD010RSDIFromWidth", CType(252, String))
            settingsPRD010RSDIToWidth = SettingValue("GENERAL", "PRD010RSDIToWidth", CType(252, String))
            settingsPRD010RSFormatWidth = SettingValue("GENERAL", "PRD010RSFormatWidth", CType(80, String))
            settingsPRD010RSBannerWidth = SettingValue("GENERAL", "PRD010RSBannerWidth", CType(50, String))
            settingsPRD010RSSepWidth = SettingValue("GENERAL", "PRD010RSSepWidth", CType(63, String))
            settingsPRD010RSDuplexWidth = SettingValue("GENERAL", "PRD010RSDuplexWidth", CType(46, String))
            settingsPRD010RSPage1Width = SettingValue("GENERAL", "PRD010RSPage1Width", CType(50, String))
            settingsPRD010RSCopiesWidth = SettingValue("GENERAL", "PRD010RSCopiesWidth", CType(53, String))
            settingsPRD010RSPriorityWidth = SettingValue("GENERAL", "PRD010RSPriorityWidth", CType(50, String))
            settingsPRD010RSDeviceWidth = SettingValue("GENERAL", "PRD010RSDeviceWidth", CType(55, String))
            settingsPRD010RSFileWidth = SettingValue("GENERAL", "PRD010RSFileWidth", CType(51, String))
            settingsPRD010RSUserWidth = SettingValue("GENERAL", "PRD010RSUserWidth", CType(50, String))
            settingsPRD010RSAcctWidth = SettingValue("GENERAL", "PRD010RSAcctWidth", CType(70, String))
            settingsPRD010RSGroupWidth = SettingValue("GENERAL", "PRD010RSGroupWidth", CType(70, String))
            settingsPRD010RSNameWidth = SettingValue("GENERAL", "PRD010RSNameWidth", CType(80, String))
            settingsPRD010RSForm2Width = SettingValue("GENERAL", "PRD010RSForm2Width", CType(150, String))
            settingsPRD010RSEnvWidth = SettingValue("GENERAL", "PRD010RSEnvWidth", CType(150, String))

            'CRI Form
            SettingsCRIFormLocationX = SettingValue("GENERAL", "CRIFormLocationX", CType("0", String))
            SettingsCRIFormLocationY = SettingValue("GENERAL", "CRIFormLocationY", CType("0", String))
            SettingsCRIFormWidth = SettingValue("GENERAL", "CRIFormWidth", CType("940", String))
            SettingsCRIFormHeight = SettingValue("GENERAL", "CRIFormHeight", CType("695", String))
            'columns
            SettingsCRIFormGridColCredWidth = SettingValue("GENERAL", "CRIFormGridColCredWidth", CType("60", String))
            SettingsCRIFormGridColCredNameWidth = SettingValue("GENERAL", "CRIFormGridColCredNameWidth", CType("200", String))
            SettingsCRIFormGridColLevelWidth = SettingValue("GENERAL", "CRIFormGridColLevelWidth", CType("45", String))
            SettingsCRIFormGridColTypeWidth = SettingValue("GENERAL", "CRIFormGridColTypeWidth", CType("45", String))
            ' This key is spelled "CRIFormGridColdocWidth", with a lowercase "doc". Any stored
            ' value has to match that spelling for it to be read here.
            SettingsCRIFormGridColDocWidth = SettingValue("GENERAL", "CRIFormGridColdocWidth", CType("120", String))
            SettingsCRIFormGridColStartDateWidth = SettingValue("GENERAL", "CRIFormGridColStartDateWidth", CType("75", String))
            SettingsCRIFormGridColExpDateWidth = SettingValue("GENERAL", "CRIFormGridColExpDateWidth", CType("75", String))
            SettingsCRIFormGridColRegDateWidth = SettingValue("GENERAL", "CRIFormGridColRegDateWidth", CType("75", String))
            SettingsCRIFormGridColOrigDateWidth = SettingValue("GENERAL", "CRIFormGridColOrigDateWidth", CType("75", String))
            SettingsCRIFormGridColType1Width = SettingValue("GENERAL", "CRIFormGridColType1Width", CType("70", String))
            SettingsCRIFormGridColType2Width = SettingValue("GENERAL", "CRIFormGridColType2Width", CType("70", String))
            SettingsCRIFormGridColSubjCodeWidth = SettingValue("GENERAL", "CRIFormGridColSubjCodeWidth", CType("120", String))
            SettingsCRIFormGridColSubjNameWidth = SettingValue("GENERAL", "CRIFormGridColSubjNameWidth", CType("350", String))
            SettingsCRIFormGridColAuthCodeWidth = SettingValue("GENERAL", "CRIFormGridColAuthCodeWidth", CType("70", String))
            SettingsCRIFormGridColAuthNameWidth = SettingValue("GENERAL", "CRIFormGridColAuthNameWidth", CType("275", String))
            SettingsCRIFormGridColRenCodeWidth = SettingValue("GENERAL", "CRIFormGridColRenCodeWidth", CType("70", String))
            SettingsCRIFormGridColRenNameWidth = SettingValue("GENERAL", "CRIFormGridColRenNameWidth", CType("275", String))

            ' Reports 80 percent progress once all settings globals are filled in, before the
            ' master files are fetched.
            ShowProgress(ApplicationFriendlyName, "Done getting settings. getting Master Files..", 80, True, False, 0)

            ' Clears the initializing flag only after every setting above has been assigned. Code
            ' that checks booInitializing will then find the settings globals already set.
            booInitializing = False

        End If

        ' Set outside the If block, so it is True after the first call whichever branch runs. This
        ' is what stops the settings from being loaded again on later events.
        doneGettingSettings = True

    End Sub

    'MODIFIED: Xml Login
    Private Sub _GLSCB_NotifyProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus) Handles _GLSCB.NotifyProcessCommand
        ' Passes the GL server notification on to ProcessGLServerCommands with all four arguments
        ' as received, including the message header that this handler receives ByRef.
        ProcessGLServerCommands(sender, MH, strInfo, ServerReqStatus)
    End Sub
    'MODIFIED: Xml Login
    Private Sub _HRSCB_NotifyProcessCommand(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus) Handles _HRSCB.NotifyProcessCommand
        ' Passes the HR server notification on to ProcessHRServerCommands with all four arguments
        ' as received, following the same pattern as the GL handler.
        ProcessHRServerCommands(sender, MH, strInfo, ServerReqStatus)
    End Sub

End Module
