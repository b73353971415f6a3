Partial Public Class QuickPeekManager

    Partial Public Structure QUICKPEEK_DETAIL
        ''' <summary>
        ''' Reads a Quick Peek reply: the header record first, then the column descriptors (each
        ''' carries the indicator of the first one), then the data records. TwoDArrayOfRecords holds
        ''' each data record cut into its columns, by (row, column); it stays Nothing when no data
        ''' record came back.
        ''' </summary>
        Public Function FromStringArray(ByVal records() As String) As QUICKPEEK_DETAIL
            Dim RetVal As QUICKPEEK_DETAIL
            Dim columns As New List(Of QUICKPEEK_COLUMN_DESCRIPTOR)
            Dim rows As New List(Of QUICKPEEK_DATARECORD)

            RetVal.Header = QUICKPEEK_HEADER.FromString(records(0))
            QUICKPEEK_DATARECORD.Size = RetVal.Header.RecordLength
            For Idx As Integer = 1 To UBound(records)
                If records(Idx) Is Nothing OrElse records(Idx) = "" Then Continue For
                If rows.Count = 0 AndAlso records(Idx).Substring(0, 1) = records(1).Substring(0, 1) Then
                    columns.Add(QUICKPEEK_COLUMN_DESCRIPTOR.FromString(records(Idx)))
                Else
                    rows.Add(QUICKPEEK_DATARECORD.FromString(records(Idx)))
                End If
            Next
            RetVal.ColumnDescriptors = columns.ToArray
            RetVal.DataRecords = rows.ToArray

            If rows.Count > 0 AndAlso columns.Count > 0 Then
                RetVal.mTwoDArrayOfRecords = New String(rows.Count - 1, columns.Count - 1) {}
                For RowIdx As Integer = 0 To rows.Count - 1
                    For ColIdx As Integer = 0 To columns.Count - 1
                        RetVal.mTwoDArrayOfRecords(RowIdx, ColIdx) = Trim(Mid(rows(RowIdx).ActualData, columns(ColIdx).ColumnStart, columns(ColIdx).ColumnLength))
                    Next
                Next
            End If

            Return RetVal
        End Function
    End Structure

End Class
