' Stand-in for the maker's preset service (ProcessPreset): report parameters saved as tag/value pairs
' per system, district, program and preset, kept under the back end's runtime folder (presets/).
Imports System.IO

Namespace TELTANORSystem.TELTANORNetBase

    Public Class ProcessPreset

        ''' <summary>District the presets belong to.</summary>
        Public DI As String = ""

        Private _tags As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Sets a tag for the next SaveBulkTags.</summary>
        Public Sub AddBulkTagValue(ByVal tag As String, ByVal value As Object, Optional ByVal flag As Boolean = False)
            _tags(tag) = CStr(value)
        End Sub

        ''' <summary>A tag of the preset last read by GetBulkTags (or set since), else the default.</summary>
        Public Function BulkTagsValue(ByVal tag As String, Optional ByVal defaultValue As String = "") As String
            Dim value As String = Nothing
            If _tags.TryGetValue(tag, value) Then Return value
            Return defaultValue
        End Function

        ''' <summary>Stores the tags set since the last save or read as one preset and starts a new one.</summary>
        Public Sub SaveBulkTags(ByVal system As String, ByVal program As String, ByVal presetGroup As String, ByVal presetNo As String)
            Dim file As String = PresetFile(system, program, presetGroup, presetNo)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            Dim lines As New List(Of String)
            For Each tag As KeyValuePair(Of String, String) In _tags
                lines.Add(tag.Key & vbTab & tag.Value)
            Next
            IO.File.WriteAllLines(file, lines)
            _tags.Clear()
        End Sub

        ''' <summary>Reads a saved preset into the tags; False when none is saved.</summary>
        Public Function GetBulkTags(ByVal system As String, ByVal program As String, Optional ByVal presetGroup As String = "00", Optional ByVal presetNo As String = "0001") As Boolean
            Dim file As String = PresetFile(system, program, presetGroup, presetNo)
            _tags.Clear()
            If Not IO.File.Exists(file) Then Return False
            For Each line As String In IO.File.ReadAllLines(file)
                Dim parts() As String = Split(line, vbTab, 2)
                If parts.Length = 2 Then _tags(parts(0)) = parts(1)
            Next
            Return True
        End Function

        Private Function PresetFile(ByVal system As String, ByVal program As String, ByVal presetGroup As String, ByVal presetNo As String) As String
            Return Path.Combine(StandIn.BackEnd.RuntimeFolder(), "presets", String.Join("_", {system, DI, program, presetGroup, presetNo}).ToUpper & ".txt")
        End Function

    End Class

End Namespace
