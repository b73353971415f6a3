' Stand-in for the maker's request structures (TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures):
' the task (server program) and the command a socket request carries.
Namespace TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

    ''' <summary>Identifies the server program a request goes to (app, module, task).</summary>
    Public Structure ServerTaskInfo
        Public Task_App As String
        Public Task_Module As String
        Public Task_Task As String

        Public Sub New(ByVal app As String, ByVal modul As String, ByVal task As String)
            Task_App = app
            Task_Module = modul
            Task_Task = task
        End Sub
    End Structure

    ''' <summary>One command: 2-char command and option codes, level, update flag and the data sent.</summary>
    Public Class ServerCommandInfo
        Friend ReadOnly Task As ServerTaskInfo
        Friend ReadOnly Command As String
        Friend ReadOnly CommandOption As String
        Friend ReadOnly Level As String
        Friend ReadOnly UpdateFlag As String
        Friend ReadOnly Data As String
        Public NumberOfRecords As String

        Public Sub New(ByVal taskInfo As ServerTaskInfo, ByVal cmd As String, ByVal cmdOption As String, ByVal level As String, ByVal updateFlag As String, ByVal data As String)
            Task = taskInfo
            Command = cmd
            CommandOption = cmdOption
            Me.Level = level
            Me.UpdateFlag = updateFlag
            Me.Data = data
        End Sub
    End Class

End Namespace
