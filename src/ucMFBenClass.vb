' A user control that shows up to ten numeric code boxes named qtbCode1 to qtbCode10 and finds
' each one by name in Me.Controls, so those names must stay as they are. Count decides how many
' boxes are visible and how wide the control is, and the other methods read or write boxes 1 to
' Count. SetValues fills the boxes and GetValues returns their values with blanks squeezed out and
' "00" padding at the end. EditValues finds a box whose value falls outside "01" to "24". The
' button opens frmMasterFileSelect non-modally and passes it this control.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports System.ComponentModel

Public Class ucMFBenClass
    Public Sub New()
        InitializeComponent()

        ' Count starts at 10 here, so all ten boxes are cleared; any error is skipped.
        On Error Resume Next
        Call ClearField()
    End Sub
    Private WithEvents _SelectorForm As frmMasterFileSelect

    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef

    ''' <summary>
    ''' The number of visible boxes, from 1 to 10. Setting it hides the other boxes and shrinks the
    ''' control so it ends one pixel past the last visible box.
    ''' </summary>
    <Browsable(True), DefaultValue(10), Category("Custom")>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            Select Case value
                Case 1
                    ' For example, Count = 3 sets the width to the right edge of qtbCode3 plus 1.
                    Me.Width = Me.qtbCode1.Left + Me.qtbCode1.Width + 1
                Case 2
                    Me.Width = Me.qtbCode2.Left + Me.qtbCode2.Width + 1
                Case 3
                    Me.Width = Me.qtbCode3.Left + Me.qtbCode3.Width + 1
                Case 4
                    Me.Width = Me.qtbCode4.Left + Me.qtbCode4.Width + 1
                Case 5
                    Me.Width = Me.qtbCode5.Left + Me.qtbCode5.Width + 1
                Case 6
                    Me.Width = Me.qtbCode6.Left + Me.qtbCode6.Width + 1
                Case 7
                    Me.Width = Me.qtbCode7.Left + Me.qtbCode7.Width + 1
                Case 8
                    Me.Width = Me.qtbCode8.Left + Me.qtbCode8.Width + 1
                Case 9
                    Me.Width = Me.qtbCode9.Left + Me.qtbCode9.Width + 1
                Case 10
                    Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
                ' An out-of-range count falls back to 10 and the width of ten boxes.
                Case Else
                    _Count = 10
                    Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
            End Select

            On Error Resume Next
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            ' Shows boxes 1 to _Count. Any name not found in Controls is skipped.
            For i As Integer = 1 To _Count
                Dim _item As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(_item) Then
                    Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                    _comp.Visible = True
                End If
            Next
            If _Count = 10 Then Return
            ' Hides the boxes after _Count. With Count = 10 nothing is hidden, which is why the
            ' return above is there.
            For i As Integer = _Count + 1 To 10
                Dim _item As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(_item) Then
                    Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                    _comp.Visible = False
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Clears all ten boxes, hidden ones too, not just the first Count.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next
        Dim values(0 To (Count - 1)) As String
        For i As Integer = 1 To 10
            Dim _item As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                _comp.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears every box, then puts values(0) into qtbCode1, values(1) into qtbCode2, and so on. A
    ''' null array leaves all boxes empty. Entries past the tenth have no matching box and are
    ''' ignored, and any exception is swallowed.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        Call ClearField()
        If values Is Nothing Then Return
        Try
            For i As Integer = 1 To values.Length
                Dim _item As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(_item) Then
                    Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                    Dim value As String = values(i - 1)
                    _comp.Text = value

                    ' Each box is formatted once its text is set, the same as after user input.
                    FormatNumericTextBox(_comp)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns exactly Count strings. Values from non-blank boxes are packed to the front in box
    ''' order, and the remaining slots are "00". For example, with Count = 3 and boxes "5", "", "7",
    ''' the result is the formatted 5, the formatted 7, then "00". The padvalues argument is not
    ''' read.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        Dim _iCnt As Integer = 0
        On Error Resume Next
        Dim temp(0 To Count - 1) As String
        For i As Integer = 1 To Count
            Dim _item As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                If _comp.Text.Trim <> "" Then
                    temp(_iCnt) = FormatNumericTextBox(_comp) : _iCnt += 1
                End If
            End If
        Next
        If _iCnt < Me.Count Then
            For i As Integer = _iCnt To Me.Count - 1
                temp(i) = "00"
            Next
        End If
        GetValues = temp
    End Function

    ''' <summary>
    ''' Returns the first visible box whose formatted text is not blank and falls outside "01" to
    ''' "24", or Nothing if there is none.
    ''' </summary>
    Public Function EditValues() As TELTANORTextBox
        On Error Resume Next
        For i As Integer = 1 To Count
            Dim _item As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                Dim values As String = FormatNumericTextBox(_comp)
                ' The test compares strings, not numbers. "30" > "24" is caught, and so is a
                ' one-digit "5", because "5" sorts after "24".
                If values.Trim <> "" And (values < "01" Or values > "24") Then
                    Return _comp
                End If
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Lets through only digits (codes 48 to 57) and backspace (code 8). Every other key is marked
    ''' handled and dropped.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qtbCode10.KeyPress, qtbCode9.KeyPress, qtbCode8.KeyPress, qtbCode7.KeyPress, qtbCode6.KeyPress, qtbCode5.KeyPress, qtbCode4.KeyPress, qtbCode3.KeyPress, qtbCode2.KeyPress, qtbCode1.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter, qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim txt As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If Not txt Is Nothing Then
            ' Selects the whole text on entry, so typing replaces the code instead of adding to
            ' it.
            txt.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Writes returned values into the boxes in order, s(0) into qtbCode1. Entries past the tenth
    ''' have no matching box.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Return
        For i = 0 To s.Length - 1
            Dim _item As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                _comp.Text = s(i)
                FormatNumericTextBox(_comp)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Gives the selector a new array of Count formatted values and sets itemCount to Count. Both
    ''' are returned through ByRef.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ReDim s(0 To Count - 1)
        itemCount = Count
        For i As Integer = 1 To Count
            Dim _item As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                s(i - 1) = FormatNumericTextBox(_comp)
            End If
        Next
    End Sub
    Private Sub ucPayCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the icon cannot be loaded, the exception is swallowed and the button keeps its
            ' designer text.
            Me.btnPayCodeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Formats boxes 1 to Count. It is called before the selector opens so that the boxes hold
    ''' formatted values.
    ''' </summary>
    Private Sub FormatNumericTextBoxes(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next

        For i As Integer = 1 To Count
            Dim _item As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(_item) Then
                Dim _comp As TELTANORTextBox = CType(Me.Controls(_item), TELTANORTextBox)
                FormatNumericTextBox(_comp)
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all ten boxes and reformats whichever box has just lost focus.
    ''' </summary>
    Private Sub qtbCode1_Validated(sender As Object, e As System.EventArgs) Handles qtbCode10.Validated, qtbCode9.Validated, qtbCode8.Validated, qtbCode7.Validated, qtbCode6.Validated, qtbCode5.Validated, qtbCode4.Validated, qtbCode3.Validated, qtbCode2.Validated, qtbCode1.Validated
        On Error Resume Next
        Dim txt As TELTANORTextBox = CType(sender, TELTANORTextBox)
        Call FormatNumericTextBox(txt)
    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            Call FormatNumericTextBoxes(sender, e)
            ' The form gets references to frmReport and to this control, and Show returns at once,
            ' so this handler does not wait for a selection.
            Dim frm As New frmMasterFileSelect("user control", "benefit class", "") With {._frmReport = My.Forms.frmReport, ._UCBenClass = Me}
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
