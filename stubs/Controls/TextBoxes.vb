' Stands in for the maker's control library: its text box and its money box.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A text box with a caption label, a content specification that limits the keys it takes,
    ''' enforced letter case, a focus colour and an Editable switch (read-only when False).
    ''' </summary>
    Public Class TELTANORTextBox
        Inherits TextBox
        Implements ICaptioned

        Private ReadOnly _caption As CaptionLabel
        Private _editable As Boolean = True
        Private _unfocusedBackColor As Color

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
        Public Property ContentSpec As Object
        Public Property AllowNegativeNumbers As Boolean
        Public Property MoneyPrecision As Integer = 2
        Public Property BackColorOnFocus As Color = Color.AliceBlue
        Public Property BackColorOnUnEditable As Color = Color.LemonChiffon
        Public Property ChangeBackColorOnFocus As Boolean
        Public Property StripTabsFromClipboardText As Boolean
        Public Property StripTabsAndNewlinesFromClipboardText As Boolean

        ''' <summary>False makes the box read-only and shows BackColorOnUnEditable.</summary>
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                If value = _editable Then Exit Property
                _editable = value
                MyBase.ReadOnly = Not value
                If Not value Then _unfocusedBackColor = BackColor
                BackColor = If(value, If(_unfocusedBackColor.IsEmpty, SystemColors.Window, _unfocusedBackColor), BackColorOnUnEditable)
            End Set
        End Property

        Public Property EnforceUpperCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Upper
            End Get
            Set(ByVal value As Boolean)
                SetCasing(CharacterCasing.Upper, value)
            End Set
        End Property

        Public Property EnforceLowerCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Lower
            End Get
            Set(ByVal value As Boolean)
                SetCasing(CharacterCasing.Lower, value)
            End Set
        End Property

        Public Property EnforceNormalCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Normal
            End Get
            Set(ByVal value As Boolean)
                If value Then CharacterCasing = CharacterCasing.Normal
            End Set
        End Property

        Private Sub SetCasing(ByVal casing As CharacterCasing, ByVal value As Boolean)
            If value Then
                CharacterCasing = casing
            ElseIf CharacterCasing = casing Then
                CharacterCasing = CharacterCasing.Normal
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not InputFilter.Accepts(CInt(ContentSpec), e.KeyChar, AllowNegativeNumbers) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If ChangeBackColorOnFocus AndAlso _editable Then
                _unfocusedBackColor = BackColor
                BackColor = BackColorOnFocus
            End If
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If ChangeBackColorOnFocus AndAlso _editable AndAlso Not _unfocusedBackColor.IsEmpty Then BackColor = _unfocusedBackColor
            MyBase.OnLeave(e)
        End Sub

    End Class

    ''' <summary>
    ''' A money amount box: a user control around a right-aligned text box that takes digits, a
    ''' point and (when allowed) a minus sign. UnformattedValue is the amount in cents, zero-filled
    ''' to ten digits; FormattedValue is the amount with two decimals.
    ''' </summary>
    Public Class TELTANORMoneyTextBoxControl
        Inherits UserControl

        Private WithEvents _box As New TextBox

        Public Sub New()
            _box.Dock = DockStyle.Fill
            _box.TextAlign = HorizontalAlignment.Right
            Controls.Add(_box)
        End Sub

        Public Property AllowNegativeNumbers As Boolean
        Public Property BackColorOnFocus As Color
        Public Property BackColorOnUnEditable As Color
        Public Property ChangeBackColorOnFocus As Boolean
        Public Property GridReturnUnformatted As Boolean
        ' Text box properties the designers set (to False) on the money box; kept, not used.
        Public Property AutoCompleteCustomSource As Boolean
        Public Property AutoCompleteMode As Boolean
        Public Property AutoCompleteSource As Boolean
        Public Property CharacterCasing As Boolean
        Public Property HideSelection As Boolean
        Public Property Lines As Boolean
        Public Property ScrollBars As Boolean
        Public Property WordWrap As Boolean

        Public Property Editable As Boolean
            Get
                Return Not _box.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                _box.ReadOnly = Not value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return _box.TextAlign
            End Get
            Set(ByVal value As HorizontalAlignment)
                _box.TextAlign = value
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

        Public Property FormattedValue As String
            Get
                Return Amount().ToString("#,##0.00")
            End Get
            Set(ByVal value As String)
                _box.Text = value
            End Set
        End Property

        Public Property UnformattedValue As String
            Get
                Dim cents As Decimal = Math.Round(Amount() * 100D)
                Return If(cents < 0, "-", "") & Math.Abs(cents).ToString("0").PadLeft(10, "0"c)
            End Get
            Set(ByVal value As String)
                Dim cents As Decimal
                If Decimal.TryParse(value, cents) Then _box.Text = (cents / 100D).ToString("#,##0.00") Else _box.Text = ""
            End Set
        End Property

        Private Function Amount() As Decimal
            Dim d As Decimal
            Decimal.TryParse(_box.Text.Replace(",", ""), d)
            Return d
        End Function

        Private Sub _box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles _box.KeyPress
            If Not InputFilter.Accepts(2, e.KeyChar, AllowNegativeNumbers) Then e.Handled = True
            OnKeyPress(e)
        End Sub

        Private Sub _box_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _box.TextChanged
            OnTextChanged(e)
        End Sub

    End Class

End Namespace
