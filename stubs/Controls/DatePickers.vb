' Stands in for the maker's control library: its date pickers, which can show no date, and their
' grid columns.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A date picker with a caption label that can be blank: ClearDate empties it until the user
    ''' or the code gives it a date. While Editable is False the user cannot change it.
    ''' </summary>
    Public Class TELTANORDateTimePicker
        Inherits DateTimePicker
        Implements ICaptioned

        Private ReadOnly _caption As CaptionLabel
        Private _blank As Boolean
        Private _format As DateTimePickerFormat = DateTimePickerFormat.Long
        Private _customFormat As String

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
        Public Property BackColorOnUnEditable As Color = Color.LemonChiffon
        Public Property DateOnError As Object
        Public Property DateTimeFormat As Object
        Public Property Style As Object
        Public Property Editable As Boolean = True

        ''' <summary>True while the picker shows no date.</summary>
        Protected ReadOnly Property IsBlank As Boolean
            Get
                Return _blank
            End Get
        End Property

        Public Shadows Property Format As DateTimePickerFormat
            Get
                Return _format
            End Get
            Set(ByVal value As DateTimePickerFormat)
                _format = value
                ShowFormat()
            End Set
        End Property

        Public Shadows Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = value
                ShowFormat()
            End Set
        End Property

        ''' <summary>Setting a date shows it, also when the picker was blank.</summary>
        Public Shadows Property Value As Date
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Date)
                MyBase.Value = value
                SetBlank(False)
            End Set
        End Property

        ''' <summary>Empties the picker: it shows no date until one is picked or set.</summary>
        Public Sub ClearDate()
            SetBlank(True)
        End Sub

        Protected Sub SetBlank(ByVal blank As Boolean)
            If blank = _blank Then Exit Sub
            _blank = blank
            ShowFormat()
        End Sub

        Private Sub ShowFormat()
            If _blank Then
                MyBase.CustomFormat = " "
                MyBase.Format = DateTimePickerFormat.Custom
            Else
                MyBase.CustomFormat = _customFormat
                MyBase.Format = _format
            End If
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            SetBlank(False)
            MyBase.OnValueChanged(e)
        End Sub

        Protected Overrides Sub OnCloseUp(ByVal e As EventArgs)
            SetBlank(False)
            MyBase.OnCloseUp(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
                ClearDate()
            ElseIf (e.KeyCode >= Keys.D0 AndAlso e.KeyCode <= Keys.D9) OrElse (e.KeyCode >= Keys.NumPad0 AndAlso e.KeyCode <= Keys.NumPad9) OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                SetBlank(False)
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            If Not Editable AndAlso InputFilter.IsUserInput(m) Then Exit Sub
            MyBase.WndProc(m)
        End Sub

    End Class

    ''' <summary>
    ''' The date picker the panels use: DateOnScreen is the date shown, the server's null date
    ''' #12/31/1899# when the picker is blank; setting a zero date (see isZeroDate), or any date
    ''' outside the picker's range, blanks it.
    ''' </summary>
    Public Class TELTANORDateTimePicker2
        Inherits TELTANORDateTimePicker

        Public Property ChangeBackColorOnFocus As Boolean

        Public Property DateOnScreen As Date
            Get
                If IsBlank Then Return #12/31/1899#
                Return Value.Date
            End Get
            Set(ByVal value As Date)
                If isZeroDate(value) OrElse value < DateTimePicker.MinimumDateTime OrElse value > DateTimePicker.MaximumDateTime Then
                    ClearDate()
                Else
                    Me.Value = value
                End If
            End Set
        End Property

        ''' <summary>The date as shown (MM/dd/yyyy), "" when blank.</summary>
        Public ReadOnly Property ValueOnScreen As String
            Get
                If IsBlank Then Return ""
                Return Value.ToString("MM/dd/yyyy")
            End Get
        End Property

        ''' <summary>True for a date that stands for no date: Date.MinValue, #12/31/1899# or #1/1/1900#.</summary>
        Public Shared Function isZeroDate(ByVal d As Date) As Boolean
            Return d = Date.MinValue OrElse d = #12/31/1899# OrElse d = #1/1/1900#
        End Function

    End Class

    ''' <summary>A grid column of dates, edited as text in the cell.</summary>
    Public Class TELTANORDateTimePicker2Column
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            DefaultCellStyle.Format = "MM/dd/yyyy"
        End Sub
    End Class

    ''' <summary>A grid column of dates that may be empty, edited as text in the cell.</summary>
    Public Class TELTANORNullableCalendarColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            DefaultCellStyle.Format = "MM/dd/yyyy"
            DefaultCellStyle.NullValue = ""
        End Sub
    End Class

End Namespace
