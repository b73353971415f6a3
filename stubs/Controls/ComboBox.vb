' Stands in for the maker's control library: its combo box, which keeps a tag per item.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>
    ''' A combo box with a caption label whose items carry a tag: AddItem(text, tag) adds the text,
    ''' ListItemTag(i) gives the tag of item i. While Editable is False the user cannot change it.
    ''' </summary>
    Public Class TELTANORComboBox
        Inherits ComboBox
        Implements ICaptioned

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _tags As New List(Of String)
        Private _editable As Boolean = True
        Private _editableBackColor As Color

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
        Public Property GrowOnGotFocus As Boolean
        Public Property GrowToFit As TELTANORControlGrowToFitSpecs
        Public Property IsMasterFile As Boolean

        ''' <summary>False stops the user from changing the selection and shows BackColorOnUnEditable.</summary>
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                If value = _editable Then Exit Property
                _editable = value
                If Not value Then _editableBackColor = BackColor
                BackColor = If(value, If(_editableBackColor.IsEmpty, SystemColors.Window, _editableBackColor), BackColorOnUnEditable)
            End Set
        End Property

        ''' <summary>Selects the item whose text matches, in any letter case.</summary>
        Public Shadows Property SelectedItem As Object
            Get
                Return MyBase.SelectedItem
            End Get
            Set(ByVal value As Object)
                If value IsNot Nothing Then
                    For Each item As Object In Items
                        If String.Equals(GetItemText(item), value.ToString, StringComparison.OrdinalIgnoreCase) Then value = item : Exit For
                    Next
                End If
                MyBase.SelectedItem = value
            End Set
        End Property

        ''' <summary>Adds an item showing text, with tag as its ListItemTag.</summary>
        Public Sub AddItem(ByVal text As String, Optional ByVal tag As String = "")
            Dim index As Integer = Items.Add(text)
            While _tags.Count < Items.Count - 1
                _tags.Add("")
            End While
            _tags.Insert(Math.Min(index, _tags.Count), tag)
        End Sub

        ''' <summary>Removes every item and the text.</summary>
        Public Sub Clear()
            Items.Clear()
            _tags.Clear()
            Text = ""
        End Sub

        ''' <summary>The tag given with item index ("" when it has none).</summary>
        Public Function ListItemTag(ByVal index As Integer) As String
            If index < 0 OrElse index >= _tags.Count Then Return ""
            Return _tags(index)
        End Function

        Public ReadOnly Property ListCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            If Not _editable AndAlso InputFilter.IsUserInput(m) Then Exit Sub
            MyBase.WndProc(m)
        End Sub

    End Class

End Namespace
