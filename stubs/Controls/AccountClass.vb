' Stands in for the maker's control library: its account-number box (account class), the grid
' column of account numbers and the account box used as the editor of such a column.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' An account-number box. An account is FldCount fields of FldLen(i) characters; the text
    ''' shows them with FldDelimiter(i) after each field but the last (FormattedText), ClipText is
    ''' the fields without delimiters. F2 or a double-click raises RequestLookUp when AllowLookUp.
    ''' </summary>
    Public Class TELTANORAccountClass
        Inherits UserControl

        Public Event RequestLookUp(ByVal sender As Object, ByVal e As EventArgs)

        Private WithEvents _box As New TextBox
        Private _len(-1) As Integer
        Private _delimiter(-1) As Char
        Private _numeric(-1) As Boolean
        Private _fill(-1) As Char

        Public Sub New()
            _box.Dock = DockStyle.Fill
            Controls.Add(_box)
        End Sub

        Public Property AcctTitle As String
        Public Property DataName As String
        Public Property AllowLookUp As Boolean
        Public Property AllowDropList As Boolean
        Public Property AllowPseudo As Boolean
        Public Property AllowQuestionMark As Boolean
        Public Property AllowQuestionMarksHistory As Boolean
        Public Property PseudoMode As Boolean
        Public Property PromptChar As Char = "_"c
        Public Property FldCount As Integer
        ''' <summary>The clip text Setup puts in an empty box.</summary>
        Public Property FldPresetAllFields As String = ""

        Public Property Editable As Boolean
            Get
                Return Not _box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                _box.ReadOnly = Not value
            End Set
        End Property

        <System.ComponentModel.Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return _box.Text
            End Get
            Set(ByVal value As String)
                _box.Text = value
            End Set
        End Property

        Public Property SelStart As Integer
            Get
                Return _box.SelectionStart
            End Get
            Set(ByVal value As Integer)
                _box.SelectionStart = value
            End Set
        End Property

        Public Property SelLength As Integer
            Get
                Return _box.SelectionLength
            End Get
            Set(ByVal value As Integer)
                _box.SelectionLength = value
            End Set
        End Property

        Public Property FldLen(ByVal index As Integer) As Integer
            Get
                Return If(index < _len.Length, _len(index), 0)
            End Get
            Set(ByVal value As Integer)
                Fit(index)
                _len(index) = value
            End Set
        End Property

        Public Property FldDelimiter(ByVal index As Integer) As Char
            Get
                Return If(index < _delimiter.Length, _delimiter(index), Nothing)
            End Get
            Set(ByVal value As Char)
                Fit(index)
                _delimiter(index) = value
            End Set
        End Property

        Public Property FldNumeric(ByVal index As Integer) As Boolean
            Get
                Return index < _numeric.Length AndAlso _numeric(index)
            End Get
            Set(ByVal value As Boolean)
                Fit(index)
                _numeric(index) = value
            End Set
        End Property

        Public Property FldDefaultFillChar(ByVal index As Integer) As Char
            Get
                Return If(index < _fill.Length, _fill(index), Nothing)
            End Get
            Set(ByVal value As Char)
                Fit(index)
                _fill(index) = value
            End Set
        End Property

        Private Sub Fit(ByVal index As Integer)
            If index < _len.Length Then Exit Sub
            ReDim Preserve _len(index)
            ReDim Preserve _delimiter(index)
            ReDim Preserve _numeric(index)
            ReDim Preserve _fill(index)
        End Sub

        ''' <summary>Forgets the account layout and the text.</summary>
        Public Sub ClearAcctInfo()
            FldCount = 0
            ReDim _len(-1) : ReDim _delimiter(-1) : ReDim _numeric(-1) : ReDim _fill(-1)
            _box.Text = ""
        End Sub

        ''' <summary>Fits the box to the layout and fills an empty box with FldPresetAllFields.</summary>
        Public Sub Setup()
            If FldCount > 0 Then _box.MaxLength = FormatAcct("").Length
            If _box.Text = "" AndAlso FldPresetAllFields.Trim <> "" Then ClipText = FldPresetAllFields
        End Sub

        Private Function HasDelimiter(ByVal i As Integer) As Boolean
            Return i < FldCount - 1 AndAlso FldDelimiter(i) <> Nothing AndAlso FldDelimiter(i) <> " "c
        End Function

        ''' <summary>The account clip text (fields without delimiters) shown with its delimiters;
        ''' short fields are filled with FldDefaultFillChar when one is set.</summary>
        Public Function FormatAcct(ByVal clip As String) As String
            If FldCount <= 0 Then Return clip
            Dim result As New System.Text.StringBuilder
            Dim pos As Integer = 0
            For i As Integer = 0 To FldCount - 1
                Dim field As String = If(pos < clip.Length, clip.Substring(pos, Math.Min(FldLen(i), clip.Length - pos)), "")
                If FldDefaultFillChar(i) <> Nothing Then field = field.PadRight(FldLen(i), FldDefaultFillChar(i))
                result.Append(field)
                pos += FldLen(i)
                If HasDelimiter(i) Then result.Append(FldDelimiter(i))
            Next
            Return result.ToString
        End Function

        ''' <summary>The account without its delimiters.</summary>
        Public Property ClipText As String
            Get
                Dim text As String = _box.Text
                If FldCount <= 0 Then Return text
                Dim result As New System.Text.StringBuilder
                Dim pos As Integer = 0
                For i As Integer = 0 To FldCount - 1
                    If pos >= text.Length Then Exit For
                    Dim n As Integer = Math.Min(FldLen(i), text.Length - pos)
                    result.Append(text.Substring(pos, n))
                    pos += n
                    If HasDelimiter(i) AndAlso pos < text.Length AndAlso text(pos) = FldDelimiter(i) Then pos += 1
                Next
                Return result.ToString
            End Get
            Set(ByVal value As String)
                _box.Text = FormatAcct(If(value, ""))
            End Set
        End Property

        ''' <summary>The account with its delimiters.</summary>
        Public Property FormattedText As String
            Get
                Return FormatAcct(ClipText)
            End Get
            Set(ByVal value As String)
                _box.Text = If(value, "")
            End Set
        End Property

        Private Sub _box_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _box.KeyDown
            If e.KeyCode = Keys.F2 AndAlso AllowLookUp Then RaiseEvent RequestLookUp(Me, EventArgs.Empty)
            OnKeyDown(e)
        End Sub

        Private Sub _box_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles _box.DoubleClick
            If AllowLookUp Then RaiseEvent RequestLookUp(Me, EventArgs.Empty)
        End Sub

        Private Sub _box_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _box.TextChanged
            OnTextChanged(e)
        End Sub

        Private Sub _box_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _box.LostFocus
            OnLostFocus(e)
        End Sub

    End Class

    ''' <summary>The account box as the designers place it on a form, with a caption label and the
    ''' editing-control settings of the grid editor.</summary>
    Public Class TELTANORAccountClassEditingControl
        Inherits TELTANORAccountClass
        Implements ICaptioned

        Private ReadOnly _caption As CaptionLabel

        Public Sub New()
            _caption = New CaptionLabel(Me)
        End Sub

        Public Property AssociateLabel As Label Implements ICaptioned.AssociateLabel
        Public Property AssociateLabelText As String Implements ICaptioned.AssociateLabelText
        Public Property HasAssociateLabel As Boolean Implements ICaptioned.HasAssociateLabel
        Public Property AssociateLabelPosition As Object Implements ICaptioned.AssociateLabelPosition
        Public Property AssociateLabelPadding As Integer Implements ICaptioned.AssociateLabelPadding
        Public Property AssociateLabelAutoSize As Boolean Implements ICaptioned.AssociateLabelAutoSize
        Public Property AssociateLabelHighlightOnFocus As Boolean
        Public Property BackColorOnFocus As Color
        Public Property BackColorOnUnEditable As Color
        Public Property ChangeBackColorOnFocus As Boolean
        Public Property FormattingEnabled As Boolean
        Public Property GrowOnGotFocus As Boolean
        Public Property GrowToFit As TELTANORControlGrowToFitSpecs
        Public Property IsMasterFile As Boolean
        Public Property HeaderToolTip As String
        Public Property EditingControlDataGridView As DataGridView
        Public Property EditingControlFormattedValue As Object
        Public Property EditingControlRowIndex As Integer
        Public Property EditingControlValueChanged As Boolean
    End Class

    ''' <summary>A grid column of account numbers, edited as text in the cell.</summary>
    Public Class TELTANORAccountClassColumn
        Inherits DataGridViewTextBoxColumn
    End Class

End Namespace
