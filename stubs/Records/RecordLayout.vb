' Stands in for the maker's fixed-width record definitions: one layout per record class (field, offset,
' length), read by the record classes (FromString/AsString/GetSize) and by the stand-in back end
' (Format/Parse/Size), so what one writes the other reads.
Imports System.Collections.Generic
Imports System.Reflection

Namespace StandIn

    ''' <summary>A record class's layout: "Name length" entries in record order, separated by commas;
    ''' "Name(n) length" is an array member of n elements (named Name(0), Name(1), ...).</summary>
    <AttributeUsage(AttributeTargets.Class Or AttributeTargets.Struct, Inherited:=True)>
    Public Class LayoutAttribute
        Inherits Attribute
        Public ReadOnly Fields As String
        Public Sub New(ByVal fields As String)
            Me.Fields = fields
        End Sub
    End Class

    ''' <summary>One field of a layout.</summary>
    Public Class LayoutField
        Public Name As String
        Public Member As String
        Public Index As Integer = -1
        Public Offset As Integer
        Public Length As Integer
        Public Kind As Type
    End Class

    Public Module RecordLayout
        Private ReadOnly _layouts As New Dictionary(Of Type, List(Of LayoutField))

        ''' <summary>The fields of the record type, with their offsets.</summary>
        Public Function Fields(ByVal recordType As Type) As List(Of LayoutField)
            SyncLock _layouts
                Dim list As List(Of LayoutField) = Nothing
                If _layouts.TryGetValue(recordType, list) Then Return list
                list = New List(Of LayoutField)
                Dim attr As LayoutAttribute = CType(Attribute.GetCustomAttribute(recordType, GetType(LayoutAttribute), True), LayoutAttribute)
                Dim offset As Integer = 0
                If attr IsNot Nothing Then
                    For Each entry As String In Split(attr.Fields, ",")
                        If Trim(entry) = "" Then Continue For
                        Dim parts() As String = Split(Trim(entry), " ")
                        Dim name As String = parts(0)
                        Dim count As Integer = 1
                        Dim isArray As Boolean = name.EndsWith(")")
                        If isArray Then
                            count = CInt(Mid(name, InStr(name, "(") + 1, Len(name) - InStr(name, "(") - 1))
                            name = Left(name, InStr(name, "(") - 1)
                        End If
                        Dim kind As Type = MemberType(recordType, name)
                        If isArray Then kind = kind.GetElementType()
                        For i As Integer = 0 To count - 1
                            Dim f As New LayoutField With {.Member = name, .Offset = offset, .Length = CInt(parts(parts.Length - 1)), .Kind = kind}
                            f.Name = If(isArray, name & "(" & i & ")", name)
                            If isArray Then f.Index = i
                            list.Add(f)
                            offset += f.Length
                        Next
                    Next
                End If
                _layouts(recordType) = list
                Return list
            End SyncLock
        End Function

        ''' <summary>Total record width.</summary>
        Public Function Size(ByVal recordType As Type) As Integer
            Dim total As Integer = 0
            For Each f As LayoutField In Fields(recordType)
                total += f.Length
            Next
            Return total
        End Function

        ''' <summary>The fixed-width record of the values (by field name); missing values are blank.</summary>
        Public Function Format(ByVal recordType As Type, ByVal values As IDictionary(Of String, String)) As String
            Dim sb As New System.Text.StringBuilder
            For Each f As LayoutField In Fields(recordType)
                Dim v As String = Nothing
                If values Is Nothing OrElse Not values.TryGetValue(f.Name, v) OrElse v Is Nothing Then v = ""
                If IsNumber(f.Kind) AndAlso Trim(v) <> "" Then
                    sb.Append(Right(Trim(v).PadLeft(f.Length, "0"c), f.Length))
                Else
                    sb.Append(Left(v, f.Length).PadRight(f.Length))
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The field values (by field name) of a fixed-width record; a short record leaves the rest blank.</summary>
        Public Function Parse(ByVal recordType As Type, ByVal text As String) As Dictionary(Of String, String)
            Dim values As New Dictionary(Of String, String)
            If text Is Nothing Then text = ""
            For Each f As LayoutField In Fields(recordType)
                values(f.Name) = If(f.Offset < text.Length, Mid(text, f.Offset + 1, f.Length), "")
            Next
            Return values
        End Function

        ''' <summary>A new record object (class or structure) of the type, read from a fixed-width record.</summary>
        Public Function Read(ByVal recordType As Type, ByVal text As String) As Object
            If Not recordType.IsValueType Then
                Dim record As Object = Activator.CreateInstance(recordType)
                Fill(record, text)
                Return record
            End If
            ' A structure is filled through a ValueType reference: VB copies boxed structures held as Object.
            Dim box As ValueType = CType(Activator.CreateInstance(recordType), ValueType)
            Dim values As Dictionary(Of String, String) = Parse(recordType, text)
            For Each f As LayoutField In Fields(recordType)
                recordType.GetField(f.Member).SetValue(box, ToValue(f.Kind, values(f.Name)))
            Next
            Return box
        End Function

        ''' <summary>Fills the record object's members from a fixed-width record.</summary>
        Public Sub Fill(ByVal record As Object, ByVal text As String)
            Dim values As Dictionary(Of String, String) = Parse(record.GetType(), text)
            For Each f As LayoutField In Fields(record.GetType())
                Dim v As Object = ToValue(f.Kind, values(f.Name))
                If f.Index < 0 Then
                    SetMember(record, f.Member, v)
                Else
                    CType(GetMember(record, f.Member), Array).SetValue(v, f.Index)
                End If
            Next
        End Sub

        ''' <summary>The fixed-width record of the record object's members.</summary>
        Public Function Write(ByVal record As Object) As String
            Dim values As New Dictionary(Of String, String)
            For Each f As LayoutField In Fields(record.GetType())
                Dim v As Object = GetMember(record, f.Member)
                If f.Index >= 0 Then v = If(v Is Nothing, Nothing, CType(v, Array).GetValue(f.Index))
                values(f.Name) = ToText(v)
            Next
            Return Format(record.GetType(), values)
        End Function

        ' Record members are public fields, or properties where the program calls them with "()".
        Private Function MemberType(ByVal t As Type, ByVal name As String) As Type
            Dim fi As FieldInfo = t.GetField(name)
            If fi IsNot Nothing Then Return fi.FieldType
            Return t.GetProperty(name).PropertyType
        End Function

        Private Function GetMember(ByVal record As Object, ByVal name As String) As Object
            Dim fi As FieldInfo = record.GetType().GetField(name)
            If fi IsNot Nothing Then Return fi.GetValue(record)
            Return record.GetType().GetProperty(name).GetValue(record, Nothing)
        End Function

        Private Sub SetMember(ByVal record As Object, ByVal name As String, ByVal value As Object)
            Dim fi As FieldInfo = record.GetType().GetField(name)
            If fi IsNot Nothing Then
                fi.SetValue(record, value)
            Else
                record.GetType().GetProperty(name).SetValue(record, value, Nothing)
            End If
        End Sub

        Private Function IsNumber(ByVal kind As Type) As Boolean
            Return kind Is GetType(Integer) OrElse kind Is GetType(Short) OrElse kind Is GetType(Long)
        End Function

        ' Dates travel as CCYYMMDD ("00000000" or blanks: no date), numbers as digits.
        Private Function ToValue(ByVal kind As Type, ByVal text As String) As Object
            If kind Is GetType(Date) Then
                Dim d As Date
                If Date.TryParseExact(Trim(text), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                Return Nothing
            ElseIf IsNumber(kind) Then
                Return Convert.ChangeType(Val(text), kind)
            End If
            Return text
        End Function

        Private Function ToText(ByVal value As Object) As String
            If value Is Nothing Then Return ""
            If TypeOf value Is Date Then
                Dim d As Date = CDate(value)
                Return If(d = Nothing, "00000000", d.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture))
            End If
            Return CStr(value)
        End Function
    End Module

    ''' <summary>Base of every record class: the members come from the class's layout.</summary>
    Public MustInherit Class FixedRecord(Of T As {Class, New})
        Implements TELTANORSystem.TELTANORNetBase.IMasterfileRetriever

        ''' <summary>A record object read from a fixed-width record (server data type "QDBI").</summary>
        Public Shared Function FromString(ByVal record As String, Optional ByVal serverDataType As String = "QDBI") As T
            Return CType(RecordLayout.Read(GetType(T), record), T)
        End Function

        ''' <summary>This record as fixed-width text.</summary>
        Public Function AsString(Optional ByVal serverDataType As String = "QDBI") As String
            Return RecordLayout.Write(Me)
        End Function

        Public Shared Function GetSize(Optional ByVal serverDataType As String = "QDBI") As Integer
            Return RecordLayout.Size(GetType(T))
        End Function

        Public Shared ReadOnly Property BUFFERSIZE As Integer
            Get
                Return RecordLayout.Size(GetType(T))
            End Get
        End Property
    End Class

End Namespace
