' Stands in for the maker's control library: its data grid.
Imports System.IO

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A DataGridView with cell access by (column, row), row helpers, the current cell's position,
    ''' an account formatter for its account columns, and OutputGrid, which writes the grid as
    ''' tab-separated text to FileSaveLocation.
    ''' </summary>
    Public Class TELTANORGridNET
        Inherits DataGridView

        ''' <summary>The kinds of column set-up the designers choose.</summary>
        Public Enum GridColumnType
            [None]
            [All]
            Check
            CheckBoxColumn
            ComboBox
            Data
            DataGridViewTextBox
            Display
            FilterColumns
            GeneralColumn
            GridColumnType_Combo
            List_Boxes
            MultiColumnControl
            NotSet
            Number
            qColumnAcctSeq
            qgctNotSpecified
            qText
            Standard
            TELTANORGridColumnNormal
            TELTANORPermanentLandscapeHeaderGrid
            Text_Fields
            TextColumns
            VariableColumns
        End Enum

        ''' <summary>Raised when a column header is clicked, before the grid sorts by it.</summary>
        Public Event BeforeColumSort(ByVal ColumnNumber As Integer, ByRef Cancel As Boolean)

        Private ReadOnly _accountClass As New TELTANORAccountClass

        Public Property ColumnType As GridColumnType
        Public Property GlobalGLDSYSDistrict As TELTANORSystem.Databases.GLDSYS.DISTRICT
        Public Property FileSaveLocation As String
        Public Property ChangeCellOnRightClick As Boolean
        Public Property AutoTabInReadOnlyCell As Boolean
        Public Property GrowingCombo As Boolean
        Public Property InterceptTabs As Boolean
        Public Property JustCalculateNoOfPages As Boolean
        Public Property Persistence As Boolean
        Public Property PresetNewAccountClassColumnWithWildCards As Boolean
        Public Property ProcessBackTabKeyPressed As Boolean
        Public Property SmartCombo As Boolean
        Public Property ToolTipText As String
        Public Property GridBold As Boolean
        Public Property HeaderBold As Boolean
        Public Property ImportAllowFixedLengthFile As Boolean
        Public Property ImportAppendData As Boolean
        Public Property ImportBypassRowsWithDuplicateData As Boolean
        Public Property ImportColumns As Integer
        Public Property ImportFileLocation As String
        Public Property ImportFixedLengthFileFilter As String
        Public Property ImportFixedLengthFileFilterCol As Integer
        Public Property ImportMaximumRows As Integer
        Public Property ImportProcessEveryAcctLine As Boolean
        Public Property ImportRemoveHeader As Boolean
        Public Property ImportReturnFixedLengthFileRow As Boolean

        ''' <summary>The account formatter the grid's account columns use.</summary>
        Public ReadOnly Property GlobalAccountClass As TELTANORAccountClass
            Get
                Return _accountClass
            End Get
        End Property

        Public Property AllowAddNew As Boolean
            Get
                Return AllowUserToAddRows
            End Get
            Set(ByVal value As Boolean)
                AllowUserToAddRows = value
            End Set
        End Property

        Public Property Editable As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(ByVal value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property GridFont As Font
            Get
                Return DefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                DefaultCellStyle.Font = value
            End Set
        End Property

        Public Property HeaderFont As Font
            Get
                Return ColumnHeadersDefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                ColumnHeadersDefaultCellStyle.Font = value
            End Set
        End Property

        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                If value > 0 Then RowTemplate.Height = value
            End Set
        End Property

        Public Property WordWrap As Boolean
            Get
                Return DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End Get
            Set(ByVal value As Boolean)
                DefaultCellStyle.WrapMode = If(value, DataGridViewTriState.True, DataGridViewTriState.False)
            End Set
        End Property

        ''' <summary>Index of the current cell's row, -1 when there is none.</summary>
        Public ReadOnly Property RowIndex As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.RowIndex)
            End Get
        End Property

        ''' <summary>Index of the current cell's column, -1 when there is none.</summary>
        Public ReadOnly Property ColIndex As Integer
            Get
                Return If(CurrentCell Is Nothing, -1, CurrentCell.ColumnIndex)
            End Get
        End Property

        Public ReadOnly Property GetCurrentColumn As Integer
            Get
                Return ColIndex
            End Get
        End Property

        Public Function GetCurrentRow() As Integer
            Return RowIndex
        End Function

        ''' <summary>The current row.</summary>
        Public ReadOnly Property Row As DataGridViewRow
            Get
                Return CurrentRow
            End Get
        End Property

        ''' <summary>The value of the current cell.</summary>
        Public Property Value As Object
            Get
                Return If(CurrentCell Is Nothing, Nothing, CurrentCell.Value)
            End Get
            Set(ByVal value As Object)
                If CurrentCell IsNot Nothing Then CurrentCell.Value = value
            End Set
        End Property

        ''' <summary>The cell's value; an empty cell of a bound grid gives DBNull, as on Windows.</summary>
        Public Function GetCellValue(ByVal col As Integer, ByVal row As Integer) As Object
            If Me(col, row).Value Is Nothing AndAlso DataSource IsNot Nothing Then Return DBNull.Value
            Return Me(col, row).Value
        End Function

        Public Sub SetCellValue(ByVal col As Integer, ByVal row As Integer, ByVal value As Object)
            Me(col, row).Value = value
        End Sub

        ''' <summary>Adds an empty row and returns its index.</summary>
        Public Function AddRow() As Integer
            Return Rows.Add()
        End Function

        Public Sub RemoveRow(ByVal index As Integer)
            If index < 0 OrElse index >= Rows.Count OrElse Rows(index).IsNewRow Then Exit Sub
            ' The edit ends first, as on Windows; Mono's open editor would write into the next row.
            If IsCurrentCellInEditMode Then EndEdit()
            Rows.RemoveAt(index)
        End Sub

        Public Sub RemoveRow(ByVal row As DataGridViewRow)
            If row IsNot Nothing Then RemoveRow(row.Index)
        End Sub

        ''' <summary>Removes every row (and the data source of a bound grid).</summary>
        Public Sub ClearGrid()
            If DataSource IsNot Nothing Then DataSource = Nothing
            Rows.Clear()
        End Sub

        ''' <summary>Makes sure the grid has at least columns text columns and rows rows.</summary>
        Public Sub SetUpColumns(ByVal columns As Integer, ByVal rows As Integer)
            While ColumnCount < columns
                Me.Columns.Add("Column" & ColumnCount, "")
            End While
            Dim missing As Integer = rows - Me.Rows.Count
            If missing > 0 Then Me.Rows.Add(missing)
        End Sub

        ''' <summary>Writes the visible columns, header line first, tab-separated, to FileSaveLocation
        ''' (or to Name.txt in the temp folder when none is set).</summary>
        Public Sub OutputGrid()
            Dim file As String = FileSaveLocation
            If String.IsNullOrEmpty(file) Then file = Path.Combine(Path.GetTempPath(), Name & ".txt")
            Dim shown As New List(Of DataGridViewColumn)
            For Each c As DataGridViewColumn In Columns
                If c.Visible Then shown.Add(c)
            Next
            Using w As New StreamWriter(file, False)
                w.WriteLine(String.Join(vbTab, shown.Select(Function(c) c.HeaderText)))
                For Each r As DataGridViewRow In Rows
                    If r.IsNewRow Then Continue For
                    w.WriteLine(String.Join(vbTab, shown.Select(Function(c) Convert.ToString(r.Cells(c.Index).FormattedValue))))
                Next
            End Using
        End Sub

        Protected Overrides Sub OnColumnHeaderMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            Dim cancel As Boolean
            RaiseEvent BeforeColumSort(e.ColumnIndex, cancel)
            If Not cancel Then MyBase.OnColumnHeaderMouseClick(e)
        End Sub


        Protected Overrides Sub OnRowsRemoved(ByVal e As DataGridViewRowsRemovedEventArgs)
            ' Mono keeps the cell of a removed bound row as the current cell; the next focus change throws.
            If CurrentCell IsNot Nothing AndAlso CurrentCell.DataGridView IsNot Me Then GetType(DataGridView).GetField("currentCell", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Me, Nothing)
            MyBase.OnRowsRemoved(e)
        End Sub

        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCellAddress As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            ' Mono commits the edit of a row its list has dropped; that fails and leaves the editor open. Windows cancels it.
            If columnIndex < 0 AndAlso IsCurrentCellInEditMode AndAlso Not EndEdit() Then CancelEdit()
            ' Adding a column, Mono swaps the current cell for a fresh one and keeps the old one's editor; new column items would refill it.
            If columnIndex < 0 AndAlso EditingControl IsNot Nothing AndAlso Not IsCurrentCellInEditMode Then GetType(DataGridView).GetProperty("EditingControlInternal", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Me, Nothing)
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCellAddress, throughMouseClick)
        End Function

        Private _rebinding As Boolean

        Private _cleanCommit As Boolean

        ''' <summary>Runs a step in which Mono commits an editor nobody changed and raises CellValueChanged; Windows does not.</summary>
        Private Sub IgnoringCleanCommit(ByVal baseStep As Action)
            _cleanCommit = IsCurrentCellInEditMode AndAlso Not IsCurrentCellDirty
            baseStep()
            _cleanCommit = False
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            IgnoringCleanCommit(Sub() MyBase.OnLeave(e))
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            ' Creating its window, Mono also rebinds first.
            IgnoringCleanCommit(Sub() MyBase.OnHandleCreated(e))
        End Sub

        Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            ' Mono shows a bound combo editor on its first item; Windows on the cell's value.
            Dim editor As ComboBox = TryCast(e.Control, ComboBox)
            If editor IsNot Nothing AndAlso editor.DataSource IsNot Nothing AndAlso editor.ValueMember <> "" AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.Value IsNot Nothing Then editor.SelectedValue = CurrentCell.Value
        End Sub

        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            ' Mono commits a bound combo editor's shown text as the cell's value; Windows the item's value.
            Dim combo As DataGridViewComboBoxColumn = If(e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0, TryCast(Columns(e.ColumnIndex), DataGridViewComboBoxColumn), Nothing)
            If combo IsNot Nothing AndAlso TypeOf combo.DataSource Is DataTable AndAlso combo.ValueMember <> "" AndAlso combo.DisplayMember <> combo.ValueMember Then
                Dim shown As Object = Me(e.ColumnIndex, e.RowIndex).Value
                Dim item As DataRow = CType(combo.DataSource, DataTable).Rows.Cast(Of DataRow).FirstOrDefault(Function(r) Equals(r(combo.DisplayMember), shown) AndAlso Not Equals(r(combo.ValueMember), shown))
                If item IsNot Nothing Then
                    Me(e.ColumnIndex, e.RowIndex).Value = item(combo.ValueMember)
                    Return
                End If
            End If
            If _rebinding OrElse _cleanCommit Then Return
            ' A value set from code on the cell being edited shows in the editor (a check box cell is its own), as on Windows.
            If IsCurrentCellInEditMode AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.RowIndex = e.RowIndex AndAlso CurrentCell.ColumnIndex = e.ColumnIndex AndAlso Not IsCurrentCellDirty Then
                If EditingControl IsNot Nothing Then RefreshEdit() Else If TypeOf CurrentCell Is IDataGridViewEditingCell Then CType(CurrentCell, IDataGridViewEditingCell).PrepareEditingCellForEdit(False)
            End If
            MyBase.OnCellValueChanged(e)
        End Sub

        Protected Overrides Sub OnColumnDataPropertyNameChanged(ByVal e As DataGridViewColumnEventArgs)
            ' Mono binds a column only when the grid binds; forms name the column after setting DataSource.
            MyBase.OnColumnDataPropertyNameChanged(e)
            If DataSource IsNot Nothing Then
                Dim source As Object = DataSource
                _rebinding = True
                DataSource = Nothing
                DataSource = source
                _rebinding = False
            End If
        End Sub
    End Class

End Namespace
