' Stands in for the maker's control library: its label, check box and command button.
Imports System.Drawing.Drawing2D

Namespace TELTANORSystem.GUI.Controls

    ''' <summary>A label; the border properties are the designers' settings and are kept as set.</summary>
    Public Class TELTANORLabel
        Inherits Label

        Public Property BorderColor As Color
        Public Property BorderDashStyle As DashStyle
        Public Property BorderWidth As Single
        Public Property OnFocusForeColor As Color
        Public Property WillDrawBorder As Boolean
    End Class

    ''' <summary>A check box that the user cannot change while Editable is False.</summary>
    Public Class TELTANORCheckBox
        Inherits CheckBox

        Public Property Editable As Boolean
            Get
                Return AutoCheck
            End Get
            Set(ByVal value As Boolean)
                AutoCheck = value
            End Set
        End Property
    End Class

    ''' <summary>A button; the image and highlight properties are the designers' settings.</summary>
    Public Class TELTANORCommandButton
        Inherits Button

        Public Property EnabledImage As Image
        Public Property DisabledImage As Image
        Public Property EnabledImageFileName As String
        Public Property DisabledImageFileName As String
        Public Property HighlightColor As Color
        Public Property HighlightOnMouseHover As Boolean
        Public Property HighlightPattern As DashStyle
        Public Property HighlightRectOffset As Integer
        Public Property HighlightWidth As Single
    End Class

End Namespace
