' Requests one master-file record type from the server for the current user and waits until the
' reply or a timeout arrives. getMasterfile builds the request text, switches the shared callback
' object to record caching and hooks ProcessMasterFile and HandleTimeout to it. It then sends the
' command and pumps the message loop while _IsSearching and _IsProcessing stay set. HandleTimeout
' detaches both handlers and clears both flags, which ends that wait.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports System.Data.SqlClient

Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

#Region "master files returned to the client"

    Protected Friend Function getMasterfile(ByRef SearchSocket As TELTANORSocketProxy, ByVal rectype As String) As String

        Dim taskcd As String = ""
        Dim cmdid As String = ""
        Dim rectext As String = ""
        Dim retstg As String = Nothing
        taskcd = "04"
        cmdid = "01"

        ' The request text is the record type, then the user's DiNo and Year values, then 90
        ' spaces of padding.
        rectext = rectype & TELTANORClass.UserDiNo & TELTANORClass.UserYear & New String(CChar(" "), 90)

        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        _IsSearching = True
        ' The codes are compared with their trailing spaces, such as "BU  ", so callers must pass
        ' padded four-character types. An unmatched type leaves source unchanged.
        If rectype = "BU  " Then
            source = "bargaining units"
        ElseIf rectype = "RC  " Then
            source = "report codes"
        ElseIf rectype = "BMPC" Then
            source = "plan code"
        ElseIf rectype = "BMPK" Then
            source = "package codes"
        ElseIf rectype = "BMLC" Then
            source = "plan levels"
        ElseIf rectype = "BMBS" Then
            source = "benefit status"
        ElseIf rectype = "BMDC" Then
            source = "dependent codes"
        ElseIf rectype = "PS  " Then
            source = "pay schedule"
        ElseIf rectype = "PC  " Then
            source = "pay codes"
        ElseIf rectype = "LOC " Then
            source = "pay location"
        ElseIf rectype = "CG  " Then
            source = "control group"
        ElseIf rectype = "VD  " Then
            source = "deductions"
        End If
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessMasterFile
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Dim taskInfo As New TELTANORDataStructures.ServerTaskInfo("HRE", _
                                                             "HRMFMNT", _
                                                             "GENERAL")
        SearchSocket.SendCommand(taskInfo, _
                                 New TELTANORDataStructures.ServerCommandInfo(taskInfo, taskcd, cmdid, "00", "N", rectext))

        ' DoEvents keeps the form responsive and lets the callbacks run. These loops exit only
        ' once the handlers clear the flags.
        While _IsSearching
            System.Windows.Forms.Application.DoEvents()
        End While
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        Return retstg
    End Function

    Private Sub HandleTimeout(ByVal sender As System.Object)
        ' Each RemoveHandler sits in its own Try, so a failure on one still lets the other run.
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessMasterFile
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

        ' Clearing both flags releases both wait loops in getMasterfile.
        _IsSearching = False
        _IsProcessing = False

    End Sub
#End Region

End Class
