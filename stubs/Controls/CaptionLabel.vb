' Stands in for the maker's control library: the caption label its input controls show beside
' themselves (the AssociateLabel* designer properties), and the input filter shared by them.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>The caption properties of a control that shows a caption label.</summary>
    Friend Interface ICaptioned
        Property AssociateLabel As Label
        Property AssociateLabelText As String
        Property HasAssociateLabel As Boolean
        Property AssociateLabelPosition As Object
        Property AssociateLabelPadding As Integer
        Property AssociateLabelAutoSize As Boolean
    End Interface

    ''' <summary>
    ''' Keeps a control's caption label in its parent, beside the control as AssociateLabelPosition
    ''' says (0 left, 1 above, 2 none, 3 right, 4 below), while HasAssociateLabel is set and the
    ''' caption text is not empty.
    ''' </summary>
    Friend NotInheritable Class CaptionLabel

        Private ReadOnly _owner As Control
        Private _label As Label

        Friend Sub New(ByVal owner As Control)
            _owner = owner
            AddHandler owner.ParentChanged, AddressOf Place
            AddHandler owner.LocationChanged, AddressOf Place
            AddHandler owner.SizeChanged, AddressOf Place
            AddHandler owner.VisibleChanged, AddressOf Place
        End Sub

        Private Sub Place(ByVal sender As Object, ByVal e As EventArgs)
            Dim spec As ICaptioned = CType(_owner, ICaptioned)
            Dim parent As Control = _owner.Parent
            Dim show As Boolean = spec.HasAssociateLabel AndAlso Not String.IsNullOrEmpty(spec.AssociateLabelText) _
                AndAlso CInt(spec.AssociateLabelPosition) <> 2 AndAlso parent IsNot Nothing
            If spec.AssociateLabel IsNot Nothing Then _label = spec.AssociateLabel
            If Not show Then
                If _label IsNot Nothing Then _label.Visible = False
                Exit Sub
            End If
            If _label Is Nothing Then _label = New Label With {.AutoSize = True}
            If _label.Parent IsNot parent Then parent.Controls.Add(_label)
            _label.Text = spec.AssociateLabelText
            _label.Visible = _owner.Visible OrElse Not parent.Visible
            Dim pad As Integer = spec.AssociateLabelPadding
            Dim size As Size = _label.Size
            Select Case CInt(spec.AssociateLabelPosition)
                Case 1
                    _label.Location = New Point(_owner.Left, _owner.Top - size.Height - pad)
                Case 3
                    _label.Location = New Point(_owner.Right + pad, _owner.Top + (_owner.Height - size.Height) \ 2)
                Case 4
                    _label.Location = New Point(_owner.Left, _owner.Bottom + pad)
                Case Else
                    _label.Location = New Point(_owner.Left - size.Width - pad, _owner.Top + (_owner.Height - size.Height) \ 2)
            End Select
        End Sub

    End Class

    ''' <summary>Which typed characters a text specification (TELTANORTextSpec numbers) lets through.</summary>
    Friend Module InputFilter

        Friend Function Accepts(ByVal spec As Integer, ByVal c As Char, ByVal allowNegative As Boolean) As Boolean
            If Char.IsControl(c) Then Return True
            Select Case spec
                Case 1
                    Return Char.IsDigit(c) OrElse (allowNegative AndAlso c = "-"c)
                Case 2
                    Return Char.IsDigit(c) OrElse c = "."c OrElse c = ","c OrElse (allowNegative AndAlso c = "-"c)
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>True for the messages by which a user changes a control (keys, clicks, wheel).</summary>
        Friend Function IsUserInput(ByVal m As Message) As Boolean
            Select Case m.Msg
                Case &H100, &H102, &H201, &H203, &H204, &H206, &H20A
                    Return True
            End Select
            Return False
        End Function

    End Module

End Namespace
