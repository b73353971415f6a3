' Stands in for the maker's CoreRoutines utility module (fixed-length strings, HP times, form
' caption and sizing), under each namespace the program imports it from. The QSS copies hand over
' to the TELTANOR one; no calling file imports two of them.
Imports System.Runtime.CompilerServices

Namespace TELTANORSystem.TELTANORNetBase

    Public Module CoreRoutines

        ''' <summary>The text cut (to its first length characters) or padded to exactly length
        ''' characters: padded on the right (left-justified) when padRight, else on the left;
        ''' Nothing counts as "".</summary>
        <Extension()>
        Public Function GetFixedLengthString(ByVal text As String, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = True) As String
            If text Is Nothing Then text = ""
            If length <= 0 Then Return ""
            If text.Length >= length Then Return Left(text, length)
            Return If(padRight, text.PadRight(length, padChar), text.PadLeft(length, padChar))
        End Function

        ''' <summary>The time of an HP-format time number (hhmmsstt; tenths ignored), on no date.</summary>
        Public Function HPTimetoStr(ByVal hpTime As Integer, ByVal withSeconds As Boolean) As Date
            Dim seconds As Integer = If(withSeconds, (hpTime \ 100) Mod 100, 0)
            Return New Date(1, 1, 1, (hpTime \ 1000000) Mod 24, (hpTime \ 10000) Mod 100, seconds)
        End Function

        ''' <summary>The form's title bar: title, district and product.</summary>
        Public Sub SetupFormCaption(ByVal frm As Form, ByVal title As String, ByVal district As String, ByVal product As String)
            frm.Text = title & " - " & district & " (" & product & ")"
        End Sub

        ''' <summary>Keeps a form at least minWidth x minHeight (at most maxWidth x maxHeight when
        ''' not -1) and inside the visible screen, after a saved size and position were applied.</summary>
        Public Sub ValidateFormSizing(ByVal frm As Form, ByVal minWidth As Integer, ByVal minHeight As Integer, Optional ByVal minLeft As Integer = 0, Optional ByVal minTop As Integer = 0,
                                      Optional ByVal maxWidth As Integer = -1, Optional ByVal maxHeight As Integer = -1, Optional ByVal maxLeft As Integer = -1, Optional ByVal maxTop As Integer = -1)
            If frm.WindowState <> FormWindowState.Normal Then Exit Sub
            Dim area As Rectangle = Screen.FromControl(frm).WorkingArea
            Dim w As Integer = Math.Min(Math.Max(frm.Width, minWidth), If(maxWidth = -1, area.Width, maxWidth))
            Dim h As Integer = Math.Min(Math.Max(frm.Height, minHeight), If(maxHeight = -1, area.Height, maxHeight))
            Dim x As Integer = Math.Min(Math.Max(frm.Left, area.Left + minLeft), If(maxLeft = -1, area.Right - w, maxLeft))
            Dim y As Integer = Math.Min(Math.Max(frm.Top, area.Top + minTop), If(maxTop = -1, area.Bottom - h, maxTop))
            frm.SetBounds(x, y, w, h)
        End Sub

    End Module

End Namespace

Namespace QSSSystem.QSSNetBase

    Public Module CoreRoutines
        Public Function GetFixedLengthString(ByVal text As String, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = True) As String
            Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(text, length, padChar, padRight)
        End Function

        Public Sub ValidateFormSizing(ByVal frm As Form, ByVal minWidth As Integer, ByVal minHeight As Integer, Optional ByVal minLeft As Integer = 0, Optional ByVal minTop As Integer = 0,
                                      Optional ByVal maxWidth As Integer = -1, Optional ByVal maxHeight As Integer = -1, Optional ByVal maxLeft As Integer = -1, Optional ByVal maxTop As Integer = -1)
            TELTANORSystem.TELTANORNetBase.CoreRoutines.ValidateFormSizing(frm, minWidth, minHeight, minLeft, minTop, maxWidth, maxHeight, maxLeft, maxTop)
        End Sub
    End Module

End Namespace

Namespace QSSNETBase

    Public Module CoreRoutines
        Public Function GetFixedLengthString(ByVal text As String, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = True) As String
            Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(text, length, padChar, padRight)
        End Function
    End Module

End Namespace

Namespace TELTANORSystem.QSSNETBase

    Public Module CoreRoutines
        Public Function GetFixedLengthString(ByVal text As String, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = True) As String
            Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(text, length, padChar, padRight)
        End Function
    End Module

End Namespace
