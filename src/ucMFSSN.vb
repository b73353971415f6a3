' Shows up to twenty numeric entry boxes named qtxtSSN1 to qtxtSSN20, with only the first Count of
' them visible, and moves values in and out of them by position. Every member finds a box by
' building its name from an index and looking it up in Me.Controls, and skips any name it does not
' find. Count sets which boxes are visible, the size of the control and how many boxes GetValues,
' GetValuesAsString and ValidateValues read. SSNType picks the length rule that ValidateValues
' applies. Key presses are limited to digits and backspace, and entering a box selects its text.
Imports TELTANORSystem.GUI.Controls
Public Class ucMFSSN


    ''' <summary>
    ''' Number of boxes in use; the Count setter only leaves 1 to 10, 15 or 20 here.
    ''' </summary>
    Private _Count As Integer = 10


    ''' <summary>
    ''' Selects the length rule used by ValidateValues; the SSNType setter only leaves 1 or 2 here.
    ''' </summary>
    Private _SSNType As Integer = 1

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' Empties all twenty boxes once the designer has created them, with errors ignored so
        ' construction still finishes.
        ClearField()
    End Sub

    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DefaultValue(10)> _
    <System.ComponentModel.Category("Custom")> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            ' The raw value is stored first, and the Select and range check below replace
            ' unsupported values with 10 before the visibility loops read _Count.
            _Count = value


            'to eliminate the blue highlight when you change the value
            Me.Height = 54
            ' Only 15 and 20 add rows. Any value other than 1 to 10, 15 and 20 is stored as 10 and
            ' takes the width of ten boxes. For 3 boxes the width is 288 + 94 + 1 = 383.
            Select Case value
                Case 1
                    Me.Width = qtxtSSN1.Left + qtxtSSN1.Width + 1
                Case 2
                    Me.Width = qtxtSSN2.Left + qtxtSSN2.Width + 1
                Case 3
                    Me.Width = qtxtSSN3.Left + qtxtSSN3.Width + 1
                Case 4
                    Me.Width = qtxtSSN4.Left + qtxtSSN4.Width + 1
                Case 5
                    Me.Width = qtxtSSN5.Left + qtxtSSN5.Width + 1
                Case 6
                    Me.Width = qtxtSSN6.Left + qtxtSSN6.Width + 1
                Case 7
                    Me.Width = qtxtSSN7.Left + qtxtSSN7.Width + 1
                Case 8
                    Me.Width = qtxtSSN8.Left + qtxtSSN8.Width + 1
                Case 9
                    Me.Width = qtxtSSN9.Left + qtxtSSN9.Width + 1
                Case 10
                    Me.Width = qtxtSSN10.Left + qtxtSSN10.Width + 1
                Case 15
                    Me.Width = qtxtSSN10.Left + qtxtSSN10.Width + 1
                    Me.Height = 76
                Case 20
                    Me.Width = qtxtSSN10.Left + qtxtSSN10.Width + 1
                    Me.Height = 103
                Case Else
                    _Count = 10
                    Me.Width = qtxtSSN10.Left + qtxtSSN10.Width + 1
            End Select

            On Error Resume Next

            If value <= 0 OrElse value > 20 Then
                _Count = 10
            End If

            ' Shows boxes 1 to _Count; with 15, boxes 1 to 15 become visible and the next loop
            ' hides 16 to 20.
            For index = 1 To _Count
                Dim field As String = ("qtxtSSN").ToString + index.ToString
                If (Me.Controls.ContainsKey(field)) Then
                    Dim oControl As TELTANORTextBox = Me.Controls(field)
                    oControl.Visible = True
                End If
            Next

            ' With 20 every box is already visible, so the hiding loop is skipped.
            If _Count = 20 Then Exit Property

            For index = _Count + 1 To 20
                Dim field As String = ("qtxtSSN").ToString + index.ToString
                If (Me.Controls.ContainsKey(field)) Then
                    Dim oControl As TELTANORTextBox = Me.Controls(field)
                    oControl.Visible = False
                End If
            Next

        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DefaultValue(1)> _
    <System.ComponentModel.Category("Custom")> _
    Public Property SSNType() As Integer
        Get
            Return _SSNType
        End Get
        Set(ByVal value As Integer)
            _SSNType = value
            ' Type 1 resets the label text and position, and type 2 leaves the label unchanged.
            ' Any other value is stored as 1 without touching the label.
            Select Case value
                Case 1
                    TeltanorLabel5.Text = "SSN:"
                    TeltanorLabel5.Left = 52
                Case 2
                Case Else
                    _SSNType = 1
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Clears all twenty boxes regardless of Count, hidden ones included.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next
        Dim value = New String(Count - 1) {}
        For index = 1 To 20
            Dim field As String = ("qtxtSSN").ToString + index.ToString
            If (Me.Controls.ContainsKey(field)) Then
                Dim oControl As TELTANORTextBox = Me.Controls(field)
                oControl.Clear()
            End If
        Next
    End Sub

    Public Sub SetValues(values As String())

        ' Clearing first means boxes past the end of values end up empty instead of keeping old
        ' text.
        ClearField()
        If Not values Is Nothing Then
            Try


                ' Fills boxes by position starting from values(0). Entries beyond Count land in
                ' hidden boxes, entries past 20 find no box, and any exception stops the fill
                ' silently with earlier boxes already set.
                For index As Integer = 1 To values.Length
                    Dim field As String = "qtxtSSN" + index.ToString
                    If (Me.Controls.ContainsKey(field)) Then
                        Dim oControl As TELTANORTextBox = Me.Controls(field)
                        Dim val As String = values(index - 1)
                        oControl.Text = val
                    End If
                Next

            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Function GetValues(Optional padvalues As Boolean = True) As String()

        On Error Resume Next
        ' The array has Count slots, one per visible box, so hidden boxes filled by SetValues are
        ' not returned; a slot stays Nothing if its box is not found.
        Dim oret = New String(Count - 1) {}

        For index = 1 To Count
            Dim field As String = "qtxtSSN" + index.ToString
            If (Me.Controls.ContainsKey(field)) Then
                Dim oControl As TELTANORTextBox = Me.Controls(field)
                oret(index - 1) = oControl.Text

            End If
        Next

        Return oret
    End Function


    Public Function GetValuesAsString(Optional padvalues As Boolean = True) As String

        On Error Resume Next
        Dim result = ("").ToString

        For index = 1 To Count
            Dim field As String = ("qtxtSSN").ToString + index.ToString
            If (Me.Controls.ContainsKey(field)) Then
                Dim oControl As TELTANORTextBox = Me.Controls(field)
                ' Each box adds at least nine characters, padded with spaces on the right. With
                ' Count 2 and texts "12345" and "", the result is "12345" plus four spaces and
                ' then nine spaces, 18 characters in all. Longer text is not cut.
                result += oControl.Text.PadRight(9, " "c)
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Any character outside '0' to '9' is marked handled, so it never reaches the box. The
    ''' backspace test runs afterwards and allows it again, so the order of the two tests matters.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtSSN1.KeyPress, qtxtSSN10.KeyPress, qtxtSSN11.KeyPress, qtxtSSN12.KeyPress, qtxtSSN13.KeyPress, qtxtSSN14.KeyPress, qtxtSSN15.KeyPress, qtxtSSN16.KeyPress, qtxtSSN17.KeyPress, qtxtSSN18.KeyPress, qtxtSSN19.KeyPress, qtxtSSN2.KeyPress, qtxtSSN20.KeyPress, qtxtSSN3.KeyPress, qtxtSSN4.KeyPress, qtxtSSN5.KeyPress, qtxtSSN6.KeyPress, qtxtSSN7.KeyPress, qtxtSSN8.KeyPress, qtxtSSN9.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry lets typing replace the existing value.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtSSN1.Enter, qtxtSSN10.Enter, qtxtSSN11.Enter, qtxtSSN12.Enter, qtxtSSN13.Enter, qtxtSSN14.Enter, qtxtSSN15.Enter, qtxtSSN16.Enter, qtxtSSN17.Enter, qtxtSSN18.Enter, qtxtSSN19.Enter, qtxtSSN2.Enter, qtxtSSN20.Enter, qtxtSSN3.Enter, qtxtSSN4.Enter, qtxtSSN5.Enter, qtxtSSN6.Enter, qtxtSSN7.Enter, qtxtSSN8.Enter, qtxtSSN9.Enter
        Dim oControl As TELTANORTextBox
        oControl = TryCast(sender, TELTANORTextBox)
        If oControl IsNot Nothing Then
            oControl.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Passes each box from 1 to Count to FormatNumericTextBox, with errors ignored.
    ''' </summary>
    Private Sub FormatNumericTextBoxes(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        For index = 1 To Count
            Dim field As String = ("qtxtSSN").ToString + index.ToString
            If (Me.Controls.ContainsKey(field)) Then
                Dim oControl As TELTANORTextBox = Me.Controls(field)
                FormatNumericTextBox(oControl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Checks only the first Count boxes. It focuses the first box that breaks the rule for the
    ''' current SSNType and returns False, and empty boxes always pass.
    ''' </summary>
    Public Function ValidateValues() As Boolean
        'if we do not allow blanks in the past then we should check the value string length against
        'the the max length of the string in ssn table

        On Error Resume Next

        For index = 1 To Count

            Dim field As String = ("qtxtSSN").ToString + index.ToString
            If (Me.Controls.ContainsKey(field)) Then
                Dim oControl As TELTANORTextBox = Me.Controls(field)
                Select Case _SSNType
                    Case 1
                        ' Type 1 rejects lengths 1 to 8, so "12345678" fails while nine or more
                        ' digits pass.
                        If oControl.Text.Length > 0 AndAlso oControl.Text.Length < 9 Then
                            oControl.Focus()
                            Return False
                        End If

                    Case 2
                        ' Type 2 accepts only 6 or 9 characters, so "12345" fails and "123456"
                        ' passes.
                        If oControl.Text.Length > 0 AndAlso oControl.Text.Length <> 9 AndAlso oControl.Text.Length <> 6 Then
                            oControl.Focus()
                            Return False
                        End If

                End Select

            End If
        Next


        ' Reached when every checked box is either empty or meets its length rule.
        Return True

    End Function

End Class
