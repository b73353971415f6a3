''' <summary>
''' Read-only grid for a quick peek's detail (QuickPeekManager.DisplayQuickPickDetails and
''' NewDisplayQuickPickDetails): one column per column descriptor (header, hidden flag "Y",
''' justification "R") and one row per record of the detail's two-dimensional array, indexed
''' (row, column) as QUICKPEEK_DETAIL's own key lookup reads it.
''' </summary>
Public Class frmQuickPeeksGridView

    Private ReadOnly _QuickPeek As QuickPeekManager.QUICK_PEEK

    Public Sub New(ByVal theQuickPeek As QuickPeekManager.QUICK_PEEK, ByVal qpd As QuickPeekManager.QUICKPEEK_DETAIL)
        InitializeComponent()
        _QuickPeek = theQuickPeek
    End Sub

    ''' <summary>
    ''' The caller's window size; zero or less keeps the designer size.
    ''' </summary>
    Public Sub New(ByVal theQuickPeek As QuickPeekManager.QUICK_PEEK, ByVal qpd As QuickPeekManager.QUICKPEEK_DETAIL, ByVal width As Integer, ByVal height As Integer)
        Me.New(theQuickPeek, qpd)
        If width > 0 AndAlso height > 0 Then Me.Size = New Size(width, height)
    End Sub

    Public Sub DisplayQPDetail(ByVal qpd As QuickPeekManager.QUICKPEEK_DETAIL)
        qgrdDetail.Rows.Clear()
        qgrdDetail.Columns.Clear()
        Dim data As String(,) = qpd.TwoDArrayOfRecords
        If data Is Nothing Then Exit Sub
        For c As Integer = 0 To data.GetLength(1) - 1
            Dim col As New DataGridViewTextBoxColumn With {.Name = "Col" & c.ToString, .SortMode = DataGridViewColumnSortMode.Automatic}
            If qpd.ColumnDescriptors IsNot Nothing AndAlso c < qpd.ColumnDescriptors.Length Then
                col.HeaderText = qpd.ColumnDescriptors(c).ColumnHeader
                col.Visible = qpd.ColumnDescriptors(c).ColumnHideFlag <> "Y"
                If qpd.ColumnDescriptors(c).ColumnJustification = "R" Then col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
            qgrdDetail.Columns.Add(col)
        Next
        For r As Integer = 0 To data.GetLength(0) - 1
            Dim values(data.GetLength(1) - 1) As Object
            For c As Integer = 0 To values.Length - 1
                values(c) = data(r, c)
            Next
            qgrdDetail.Rows.Add(values)
        Next
    End Sub

    Public Sub SortByColumn(ByVal column As Integer)
        If column >= 0 AndAlso column < qgrdDetail.Columns.Count Then
            qgrdDetail.Sort(qgrdDetail.Columns(column), System.ComponentModel.ListSortDirection.Ascending)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
