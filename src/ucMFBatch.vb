' A user control that holds up to ten numeric code text boxes, qtbCode1 to qtbCode10, shows only
' the first Count of them, and moves their contents in and out as a string array. Callers fill the
' boxes with SetValues and read them back with GetValues, and both pass each box through
' FormatNumericTextBox. Setting values, validating a box, or data coming back from the selector
' form each raise BatchChanged with the first box's text. The selection button opens a
' frmMasterFileSelect, which pulls the current values through its SetupData event.
Imports QSSSystem
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Public Class ucMFBatch

    ''' <summary>
    ''' Always carries qtbCode1's text, whichever box changed, and serves as the signal that the
    ''' form is dirty.
    ''' </summary>
    Public Event BatchChanged(ByRef s As String)

    ''' <summary>
    ''' Number of leading boxes shown and reported; the Count setter keeps it within 1 to 10.
    ''' </summary>
    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next

        ClearField()

    End Sub

    <System.ComponentModel.Category("Custom"), _
    System.ComponentModel.Browsable(True), _
    System.ComponentModel.DefaultValue(10)> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            ' Width ends one pixel past the last visible box; for example, Count 3 gives
            ' qtbCode3.Left + qtbCode3.Width + 1.
            Select Case value
                Case 1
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
                ' Out-of-range counts fall back to ten boxes and their width.
                Case Else
                    _Count = 10
                    Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
            End Select
            On Error Resume Next
            '***make visible
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            Dim i As Integer
            ' Boxes are found by name through Controls, so a box that is renamed in the designer
            ' silently drops out of these loops.
            For i = 1 To _Count
                Dim st As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(st) = True Then
                    Dim qt As QSSTextBox = DirectCast(Me.Controls(st), QSSTextBox)
                    qt.Visible = True
                End If
            Next i

            '***make the extra invisible
            If _Count = 10 Then
                Exit Property
            End If
            For i = _Count + 1 To 10
                Dim st As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(st) = True Then
                    Dim qt As QSSTextBox = DirectCast(Me.Controls(st), QSSTextBox)
                    qt.Visible = False
                End If
            Next i
        End Set
    End Property
    ''' <summary>
    ''' Empties all ten boxes regardless of Count, so hidden boxes are cleared as well.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next

        '***array
        Dim st(Count - 1) As String
        Dim i As Integer = 0
        For i = 1 To 10
            Dim s = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(s) = True Then
                Dim qt As QSSTextBox = DirectCast(Me.Controls(s), QSSTextBox)
                qt.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' values(0) goes into qtbCode1, values(1) into qtbCode2 and so on. Entries past the tenth have
    ''' no box and are skipped, and entries past Count still fill hidden boxes. Any error is
    ''' swallowed. BatchChanged is raised even for an empty array, but not for Nothing.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)

        ClearField()
        If values IsNot Nothing Then
            Try

                Dim valueCount As Integer = values.Length
                For i = 1 To valueCount
                    Dim s = "qtbCode" & i.ToString
                    If Me.Controls.ContainsKey(s) = True Then
                        Dim qt As QSSTextBox = DirectCast(Me.Controls(s), QSSTextBox)
                        Dim v As String = values(i - 1)
                        qt.Text = v
                        FormatNumericTextBox(qt)
                    End If
                Next
            Catch ex As Exception

            End Try
            '***set form to dirty
            RaiseEvent BatchChanged(Me.qtbCode1.Text)
        End If
    End Sub
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()

        On Error Resume Next

        '***array
        Dim stfill(Count - 1) As String
        Dim i As Integer = 0
        For i = 1 To Count
            Dim s = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(s) = True Then
                Dim qt As QSSTextBox = DirectCast(Me.Controls(s), QSSTextBox)
                stfill(i - 1) = FormatNumericTextBox(qt)
            End If
        Next

        Return stfill
    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbCode10.KeyPress, qtbCode9.KeyPress, qtbCode8.KeyPress, qtbCode7.KeyPress, qtbCode6.KeyPress, qtbCode5.KeyPress, qtbCode4.KeyPress, qtbCode3.KeyPress, qtbCode2.KeyPress, qtbCode1.KeyPress
        ' Swallows every character outside '0' to '9'. The second test then re-allows backspace
        ' (8), which the first test blocked.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter, qtbCode6.Enter, qtbCode7.Enter, qtbCode8.Enter, qtbCode9.Enter, qtbCode10.Enter
        Dim qt As QSSTextBox
        qt = TryCast(sender, QSSTextBox)
        If qt IsNot Nothing Then
            ' Selecting the whole text on entry lets a typed digit replace the old code instead of
            ' appending to it.
            qt.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Only raises BatchChanged; the returned array s is not read here.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData

        RaiseEvent BatchChanged(Me.qtbCode1.Text)

    End Sub
    Private WithEvents _SelectorForm As frmMasterFileSelect
    ''' <summary>
    ''' The selector receives an array of Count formatted values and Count as itemCount; ByRef lets
    ''' the ReDim hand the new array back.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData

        On Error Resume Next

        '***array
        ReDim s(Count - 1)
        itemCount = Count
        Dim i As Integer = 0
        For i = 1 To Count
            Dim stemp = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(stemp) = True Then
                Dim qt As QSSTextBox = DirectCast(Me.Controls(stemp), QSSTextBox)
                s(i - 1) = FormatNumericTextBox(qt)
            End If
        Next

    End Sub
    Private Sub ucPayCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the icon cannot be loaded, the exception is swallowed and the button keeps its
            ' designer caption.
            Me.btnPayCodeSelections.Image = QSSGlobal.GetQSSIcon("icoPROPS16").ToBitmap : Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Formats only the first Count boxes; sender and e are not used, and the method is called
    ''' directly from the button click.
    ''' </summary>
    Private Sub FormatNumericTextBoxes(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next

        For i = 1 To Me.Count
            Dim s = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(s) = True Then
                Dim qt As QSSTextBox = DirectCast(Me.Controls(s), QSSTextBox)
                FormatNumericTextBox(qt)
            End If
        Next
    End Sub
    Private Sub qtbCode1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode4.Validated, qtbCode9.Validated, qtbCode8.Validated, qtbCode7.Validated, qtbCode6.Validated, qtbCode5.Validated, qtbCode10.Validated, qtbCode3.Validated, qtbCode2.Validated, qtbCode1.Validated
        On Error Resume Next
        ' Handles Validated for all ten boxes. It formats the box that lost focus, then reports
        ' qtbCode1's text rather than the edited box's.
        Dim qt As QSSTextBox = sender
        FormatNumericTextBox(qt)
        RaiseEvent BatchChanged(Me.qtbCode1.Text)
    End Sub
    Private Sub btnPayCodeSelections_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The visible boxes are formatted first, so SetupData reads formatted values. Each
            ' click creates a new selector form; because _SelectorForm is WithEvents, its handlers
            ' move to the new instance.
            FormatNumericTextBoxes(sender, e)
            _SelectorForm = New frmMasterFileSelect("user control", "batch", QSSClass.UserDiNo)
            _SelectorForm._frmReport = frmReport
            _SelectorForm._UCBatch = Me
            _SelectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only qtbCode1 also raises on Validating, so leaving that box fires BatchChanged twice, first
    ''' here and then in the Validated handler.
    ''' </summary>
    Private Sub qtbCode1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtbCode1.Validating
        RaiseEvent BatchChanged(Me.qtbCode1.Text)
    End Sub
End Class
