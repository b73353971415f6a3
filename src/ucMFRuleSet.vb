' Provides a user control of up to ten code text boxes, named qtbCode1 to qtbCode10, which are
' always looked up by building the name and checking the control collection. Count decides how
' many boxes are shown and how wide the control is. SetValues, ClearField, GetValues and
' CodeEntered let a host read and write the boxes. The selection button opens a modal
' frmMasterFileSelect. The _SelectorForm handlers exchange arrays with a selector form in box
' order, from the first box upward. Enter in any box and the close of the selector are passed to
' the host as events.
Imports TELTANORSystem.GUI

Public Class ucMFRuleSet
#Region "Constructors"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' Count still holds its default of 10 here, so all ten boxes are cleared.
        Me.ClearField()

    End Sub

#End Region
#Region "Declarations"
    Private WithEvents _SelectorForm As frmMasterFileSelect
    ''' <summary>
    ''' Starts at 10 to match the DefaultValue attribute on Count, so all ten boxes show until a
    ''' host sets Count.
    ''' </summary>
    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef
    ''' <summary>
    ''' Set only by a text change in the first box, and read back through FieldChanged.
    ''' </summary>
    Private _CodeChanged As Boolean
#End Region

#Region "Properties"

    Public Property FieldChanged() As Boolean
        Get
            Return _CodeChanged
        End Get
        Set(ByVal value As Boolean)
            _CodeChanged = False
        End Set
    End Property
    <System.ComponentModel.Browsable(True)> _
    <System.ComponentModel.DefaultValue(10)> _
    <System.ComponentModel.Category("Custom")> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            ' Count 3 gives a width of 280 + 72 + 1 = 353, ending just past the third box. Values
            ' outside 1 to 10 store 10 and take the width of ten boxes.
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
                Case 5
                    Me.Width = qtbCode5.Left + qtbCode5.Width + 1
                Case 6
                    Me.Width = qtbCode6.Left + qtbCode6.Width + 1
                Case 7
                    Me.Width = qtbCode7.Left + qtbCode7.Width + 1
                Case 8
                    Me.Width = qtbCode8.Left + qtbCode8.Width + 1
                Case 9
                    Me.Width = qtbCode9.Left + qtbCode9.Width + 1
                Case 10
                    Me.Width = qtbCode10.Left + qtbCode10.Width + 1
                Case Else
                    _Count = 10
                    Me.Width = qtbCode10.Left + qtbCode10.Width + 1
            End Select
            On Error Resume Next
            ' Makes sure _Count is 10 for any value outside 1 to 10 before the show and hide loops
            ' below run.
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            ' Shows boxes 1 to _Count; a name with no matching control is skipped.
            For i As Integer = 1 To _Count
                Dim tbName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(tbName) Then
                    Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                    qtb.Visible = True
                End If
            Next
            ' With ten boxes shown there is nothing left to hide.
            If _Count = 10 Then
                Exit Property
            End If
            ' Hides the boxes past Count; for example, Count 3 hides boxes 4 to 10.
            For i As Integer = _Count + 1 To 10
                Dim tbName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(tbName) Then
                    Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                    qtb.Visible = False
                End If
            Next
        End Set
    End Property


#End Region

#Region "Event Delegates"

    Public Event ChangeFocus()

    Public Event EnterPressed()

#End Region

#Region "Facades"

    'Procedures
    Public Sub ClearField()
        ' Clears all ten boxes whatever Count is, so hidden boxes lose their text as well.
        On Error Resume Next
        Dim values(Me.Count - 1) As String
        For i As Integer = 1 To 10
            Dim tbName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(tbName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                qtb.Clear()
            End If
        Next
    End Sub

    Public Sub SetValues(ByVal values() As String)
        ' Clearing first means any box past the end of the array ends up empty rather than keeping
        ' old text.
        Me.ClearField()
        If values Is Nothing Then
            Exit Sub
        End If
        Try
            ' Writes one value per box in order, including into boxes hidden by Count; an eleventh
            ' or later value has no matching box and is skipped.
            For intctr As Integer = 1 To values.Length
                Dim tbName As String = "qtbCode" & intctr.ToString
                If Me.Controls.ContainsKey(tbName) Then
                    Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                    Dim str As String = values(intctr - 1)
                    qtb.Text = str
                End If
            Next
        Catch ex As Exception
            'no error
        End Try
    End Sub

    ''' <summary>
    ''' Returns exactly Count entries, in upper case; an entry stays Nothing if its box cannot be
    ''' found.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim values(Me.Count - 1) As String
        For intctr As Integer = 1 To Me.Count
            Dim tbName As String = "qtbCode" & intctr.ToString
            If Me.Controls.ContainsKey(tbName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                values(intctr - 1) = qtb.Text.ToUpper
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' True as soon as any of the first Count boxes holds text other than white space; hidden boxes
    ''' are not checked.
    ''' </summary>
    Public Function CodeEntered() As Boolean
        On Error Resume Next
        Dim values(Me.Count - 1) As String
        For i As Integer = 1 To Me.Count
            Dim tbname As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(tbname) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbname), Controls.TELTANORTextBox)
                If qtb.Text.Trim <> "" Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    Public Sub ShiftButton()
        Me.btnPayCodeSelections.Left = 35
    End Sub

#End Region

#Region "Events"

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbCode10.KeyPress, qtbCode9.KeyPress, qtbCode8.KeyPress, qtbCode7.KeyPress, qtbCode6.KeyPress, qtbCode5.KeyPress, qtbCode4.KeyPress, qtbCode3.KeyPress, qtbCode2.KeyPress, qtbCode1.KeyPress
        ' Only the Return key raises EnterPressed; the key press is not marked handled, so the box
        ' still receives it.
        If e.KeyChar = ChrW(Keys.Return) Then
            RaiseEvent EnterPressed()
        End If
    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter, qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim qtb As Controls.TELTANORTextBox = TryCast(sender, Controls.TELTANORTextBox)
        If qtb Is Nothing Then
            'nothing
        Else
            ' Selecting all on entry lets typing replace the whole code at once.
            qtb.SelectAll()
        End If
    End Sub

    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Exit Sub
        ' Fills boxes from the first one without clearing first, so boxes past the end of the
        ' returned array keep their text, unlike in SetValues.
        For i As Integer = 0 To s.Length - 1
            Dim tbName As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(tbName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                qtb.Text = s(i)
            End If
        Next
    End Sub
    Private Sub _SelectorForm_SetupData(ByRef s As String(), ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ' The ByRef array is resized to Count and handed back with the raw, not upper-cased, text
        ' of each shown box, and itemCount tells the selector how many slots there are.
        ReDim s(Me.Count - 1)
        itemCount = Me.Count
        For i As Integer = 1 To Me.Count
            Dim tbName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(tbName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(tbName), Controls.TELTANORTextBox)
                s(i - 1) = qtb.Text
            End If
        Next
    End Sub

    Private Sub ucPayCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Swaps the button caption for an icon; if loading the icon fails, the designer's
            ' image and text stay as they are.
            btnPayCodeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            btnPayCodeSelections.Text = ""
        Catch ex As Exception
            'no error
        End Try
    End Sub

    Private Sub qtbCode1_TextChanged(sender As Object, e As EventArgs) Handles qtbCode1.TextChanged
        ' Only the first box is wired to this handler, so edits in the other boxes do not set the
        ' changed flag.
        _CodeChanged = True
    End Sub

    Private Sub qtbCode1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode1.Validated, qtbCode2.Validated, qtbCode3.Validated, qtbCode4.Validated, qtbCode5.Validated, qtbCode6.Validated, qtbCode7.Validated, qtbCode8.Validated, qtbCode9.Validated, qtbCode10.Validated
        On Error Resume Next
        Dim qtb As Controls.TELTANORTextBox = CType(sender, Controls.TELTANORTextBox)

    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The user number is padded on the left with zeros to three characters, so "7" becomes
            ' "007".
            With New frmMasterFileSelect("user control", "rule set", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c))
                ._frmReport = frmReport
                ' Passes this control to the selector form so it can work with it directly.
                ._UCRuleSet = Me
                ' ShowDialog blocks until the selector closes, and only then is the form disposed
                ' and the focus check run.
                .ShowDialog()
                .Dispose()
            End With
            ' ChangeFocus is raised only when the parent form's name is frmPDR010; any error in
            ' this handler is swallowed.
            If ParentForm.Name = "frmPDR010" Then
                RaiseEvent ChangeFocus()
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
