' Stand-in for the maker's start-up and form helpers in TELTANORSystem.TELTANORNetBase:
' TELTANORStartup (connection set-up, ClientSocket), TELTANORStatusStripManager and SaveCustomSettings.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORStartup

        Private Shared _taskInfo As ServerTaskInfo

        ''' <summary>Prepares the runtime folder (the back end copies its data there on first use).</summary>
        Public Shared Sub TELTANORStartUp(ByVal standAlone As Boolean)
            IO.Directory.CreateDirectory(StandIn.BackEnd.RuntimeFolder())
        End Sub

        ''' <summary>Opens the link on this (the UI) thread: replies are posted to it.</summary>
        Public Shared Sub SetupQCC()
            TELTANORGlobal.OpenLink()
        End Sub

        ''' <summary>The task every new ClientSocket starts with.</summary>
        Public Sub SetupComms(ByVal taskInfo As ServerTaskInfo, ByVal app As String, ByVal appName As String)
            _taskInfo = taskInfo
        End Sub

        ''' <summary>A new proxy per access, all over the one back end.</summary>
        Public Shared ReadOnly Property ClientSocket As TELTANORSocketProxy
            Get
                Dim proxy As New Global.QSSNETBase.TELTANORSocketProxy
                proxy.TaskInfo = _taskInfo
                Return proxy
            End Get
        End Property

        Public Shared Sub GetSettings(ByVal user As String, ByVal app As String, ByVal modul As String, ByVal task As String)
            QSSXDSProxy.GetSettings(user, app, modul, task)
        End Sub

    End Class

    ''' <summary>Adds a status strip to a form: a message panel, the chosen session panels and a USERSEC panel.</summary>
    Public Class TELTANORStatusStripManager

        Private ReadOnly _form As Form
        Private ReadOnly _strip As New StatusStrip
        Private ReadOnly _usersecPanel As New ToolStripStatusLabel
        Public ReadOnly MessagePanel As New ToolStripStatusLabel

        Public Sub New(ByVal frm As Form)
            _form = frm
        End Sub

        Public Sub SetUpStatusStrips(ByVal showUser As Boolean, ByVal showDistrict As Boolean, ByVal showYear As Boolean, ByVal showSite As Boolean,
                                     ByVal showServer As Boolean, ByVal showDate As Boolean, ByVal showSession As Boolean, ByVal showStripMode As Boolean,
                                     ByVal showDataMode As Boolean, ByVal stripMode As TELTANORStatusStripMode, Optional ByVal dataMode As DATA_FORM_MODE = Nothing)
            MessagePanel.Spring = True
            MessagePanel.TextAlign = ContentAlignment.MiddleLeft
            _strip.Items.Add(MessagePanel)
            Dim shown() As Boolean = {showUser, showDistrict, showYear, showSite, showServer, showDate, showSession, showStripMode, showDataMode}
            Dim texts() As String = {TELTANORClass.UserName, TELTANORClass.UserDiNo & " " & TELTANORClass.UserDiName, TELTANORClass.UserYear,
                                     TELTANORClass.UserSite, TELTANORClass.SessionValue("Server"), TELTANORClass.ServerDate, TELTANORClass.SessionID,
                                     stripMode.ToString, dataMode.ToString}
            For i As Integer = 0 To shown.Length - 1
                If shown(i) Then _strip.Items.Add(New ToolStripStatusLabel(texts(i)) With {.BorderSides = ToolStripStatusLabelBorderSides.Left})
            Next
            _usersecPanel.Visible = False
            _strip.Items.Add(_usersecPanel)
            _form.Controls.Add(_strip)
        End Sub

        Public Sub setStatusMessage(ByVal msg As String)
            MessagePanel.Text = msg
        End Sub

        Public Sub setUsersecString(ByVal text As String)
            _usersecPanel.Text = text
            _usersecPanel.Visible = True
        End Sub

    End Class

    ''' <summary>Form and grid layouts kept in the XDS settings (queued; the caller's UpdateSettings stores them).</summary>
    Public Module SaveCustomSettings

        Public Sub SaveGridSettings(ByVal grid As DataGridView, ByVal widths As Boolean, ByVal order As Boolean, ByVal visible As Boolean, ByVal name As String)
            For Each col As DataGridViewColumn In grid.Columns
                If widths Then QSSXDSProxy.AddSettingsUpdate(name, col.Name & "Width", CStr(col.Width), col.Name)
                If order Then QSSXDSProxy.AddSettingsUpdate(name, col.Name & "Order", CStr(col.DisplayIndex), col.Name)
                If visible Then QSSXDSProxy.AddSettingsUpdate(name, col.Name & "Visible", CStr(col.Visible), col.Name)
            Next
        End Sub

        Public Sub LoadGridSettings(ByVal grid As DataGridView, ByVal widths As Boolean, ByVal order As Boolean, ByVal visible As Boolean, ByVal name As String)
            For Each col As DataGridViewColumn In grid.Columns
                If widths Then col.Width = CInt(QSSXDSProxy.SettingValue(name, col.Name & "Width", CStr(col.Width)))
                If order Then col.DisplayIndex = CInt(QSSXDSProxy.SettingValue(name, col.Name & "Order", CStr(col.DisplayIndex)))
                If visible Then col.Visible = CBool(QSSXDSProxy.SettingValue(name, col.Name & "Visible", CStr(col.Visible)))
            Next
        End Sub

        Public Sub SaveFormSettings(ByVal frm As Form, ByVal name As String)
            Dim section As String = If(name = "", frm.Name, name)
            QSSXDSProxy.AddSettingsUpdate(section, "FormX", CStr(frm.Left), "FormX")
            QSSXDSProxy.AddSettingsUpdate(section, "FormY", CStr(frm.Top), "FormY")
            QSSXDSProxy.AddSettingsUpdate(section, "FormWidth", CStr(frm.Width), "FormWidth")
            QSSXDSProxy.AddSettingsUpdate(section, "FormHeight", CStr(frm.Height), "FormHeight")
        End Sub

        Public Sub LoadFormSettings(ByVal frm As Form, ByVal defaultWidth As Integer, ByVal defaultHeight As Integer, ByVal name As String)
            Dim section As String = If(name = "", frm.Name, name)
            frm.Width = CInt(QSSXDSProxy.SettingValue(section, "FormWidth", CStr(defaultWidth)))
            frm.Height = CInt(QSSXDSProxy.SettingValue(section, "FormHeight", CStr(defaultHeight)))
            If QSSXDSProxy.SettingValue(section, "FormX", Nothing) IsNot Nothing Then
                frm.StartPosition = FormStartPosition.Manual
                frm.Location = New Point(CInt(QSSXDSProxy.SettingValue(section, "FormX", "0")), CInt(QSSXDSProxy.SettingValue(section, "FormY", "0")))
            End If
        End Sub

    End Module

End Namespace
