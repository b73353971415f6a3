' A user control that edits a set of pay name codes in up to ten text boxes named qtbCode1 to
' qtbCode10. The Count property decides how many of those boxes are visible and how wide the
' control is. SetValues and GetValues copy codes by position between a string array and the boxes.
' The button opens a frmMasterFileSelect that is given this control. The selector's ReturnData
' handler writes the returned strings into the boxes in order.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

Public Class ucMFPayName

#Region "Class Variables"
    Private WithEvents _SelectorForm As frmMasterFileSelect
    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Errors raised while clearing during construction are ignored, so the control can still
        ' be created.
        On Error Resume Next
        Me.ClearField()
    End Sub

    ''' <summary>
    ''' Setting Count sizes the control and shows boxes 1 to Count while hiding the rest. For
    ''' example, 3 sets the width to the right edge of qtbCode3 plus one pixel, shows boxes 1 to 3
    ''' and hides boxes 4 to 10.
    ''' </summary>
    <System.ComponentModel.DefaultValue(10), System.ComponentModel.Category("Custom"), System.ComponentModel.Browsable(True)> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value

            Select Case value

                Case 1
                    Me.Width = qtbCode1.Left + qtbCode1.Width + 1
                Case 2
                    Me.Width = qtbCode2.Left + qtbCode2.Width + 1
                Case 3
                    Me.Width = qtbCode3.Left + qtbCode3.Width + 1
                Case 4
                    Me.Width = qtbCode4.Left + qtbCode4.Width + 1
                ' From 5 to 10 the width stops at qtbCode5, so any boxes past the fifth must fit
                ' inside that width.
                Case 5, 6, 7, 8, 9, 10
                    Me.Width = qtbCode5.Left + qtbCode5.Width + 1
                ' Zero, negative and values above 10 fall back to 10, which shows every box.
                Case Else
                    _Count = 10
                    Me.Width = qtbCode5.Left + qtbCode5.Width + 1
            End Select


            On Error Resume Next
            If (value <= 0) OrElse (value > 10) Then
                _Count = 10
            End If

            For i As Integer = 1 To _Count
                Dim CodeKey As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(CodeKey) Then
                    With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                        .Visible = True
                    End With
                End If
            Next
            ' With all ten boxes shown there is nothing left to hide.
            If _Count = 10 Then Exit Property
            For i As Integer = _Count + 1 To 10
                Dim CodeKey As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(CodeKey) Then
                    With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                        .Visible = False
                    End With
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' All ten boxes are cleared whatever Count is, so hidden boxes are emptied as well.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next
        Dim CodeArray(Count - 1) As String

        For i As Integer = 1 To 10
            Dim CodeKey As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(CodeKey) Then
                With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                    .Clear()
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' values(0) goes into qtbCode1, values(1) into qtbCode2, and so on. Entries past the tenth
    ''' find no matching box and are skipped. Hidden boxes are filled too, because Count is not
    ''' checked.
    ''' </summary>
    Public Sub SetValues(ByVal values As String())

        ClearField()
        If values Is Nothing Then Exit Sub
        Try
            For i As Integer = 1 To values.Length
                Dim CodeKey As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(CodeKey) Then
                    With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                        .Text = values(i - 1)
                    End With
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The result has Count elements, taken from boxes 1 to Count. Each text is right-padded with
    ''' spaces to at least six characters, so "AB" becomes "AB" followed by four spaces, and longer
    ''' text is left unchanged.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim CodeArray(Count - 1) As String

        For i As Integer = 1 To Count
            Dim CodeKey As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(CodeKey) Then
                With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                    CodeArray(i - 1) = .Text.PadRight(6, " "c)
                End With
            End If
        Next
        Return CodeArray
    End Function

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter, _
    qtbCode6.Enter, qtbCode7.Enter, qtbCode8.Enter, qtbCode9.Enter, qtbCode10.Enter
        Dim txt As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If txt Is Nothing Then Exit Sub
        ' Selecting the whole code on entry lets the user type over it directly.
        txt.SelectAll()
    End Sub

    ''' <summary>
    ''' s(0) fills qtbCode1 and so on. Count is not applied, so a long result can fill hidden boxes.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s As String()) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Exit Sub
        For i As Integer = 0 To s.Length - 1
            Dim Key As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(Key) Then
                With DirectCast(Me.Controls(Key), TELTANORTextBox)
                    .Text = s(i)
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' ReDim without Preserve replaces the caller's array with Count empty slots and reports Count
    ''' as the item count. For example, Count 3 yields a three-element array and itemCount 3.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ReDim s(Count - 1)
        itemCount = Count
        For i As Integer = 1 To Count
            Dim CodeKey As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(CodeKey) Then
                With DirectCast(Me.Controls(CodeKey), TELTANORTextBox)
                End With
            End If
        Next
    End Sub

    Private Sub ucPayCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the icon cannot be loaded, the exception is swallowed and the button keeps its
            ' designer appearance.
            Me.btnPayCodeSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The user number is left-padded with zeros to three characters, so "7" becomes "007".
            ' The form is shown modeless and is given this control.
            With New frmMasterFileSelect("user control", "pay name", TELTANORClass.UserDiNo.PadLeft(3, "0"c))
                ._frmReport = frmReport
                ._UCPayName = Me
                .Show()
            End With
        Catch ex As Exception

        End Try
    End Sub

End Class
