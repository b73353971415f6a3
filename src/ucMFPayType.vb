Imports TELTANORSystem.GUI.Controls
Public Class ucMFPayType
    ' class level fields  
    Private WithEvents _SelectorForm As frmMasterFileSelect
    ''' <summary>
    ''' The starting value of 10 matches the DefaultValue attribute on Count, so all ten boxes begin
    ''' visible.
    ''' </summary>
    Dim _Count As Integer = 10
    Dim _lblPayType As String = "Pay Type"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        '''''''''''''''''''''''''''''''''''''''''''''''
        ' Initialization code goes here.
        '''''''''''''''''''''''''''''''''''''''''''''''
        On Error Resume Next
        ' The constructor's On Error Resume Next means a failure while clearing the boxes does not
        ' stop construction.
        Me.ClearField()

    End Sub

    ''' <summary>
    ''' Resizes the control so its right edge sits one pixel past the last visible box, then shows
    ''' boxes 1 to _Count and hides the rest. For example, Count = 3 sets Width to qtbCode3.Left +
    ''' qtbCode3.Width + 1, shows boxes 1 to 3 and hides boxes 4 to 10.
    ''' </summary>
    <System.ComponentModel.Browsable(True)>
    <System.ComponentModel.DefaultValue(10)>
    <System.ComponentModel.Category("Custom")>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(value As Integer)
            ' _Count is stored before validation, so an out-of-range value is replaced by 10
            ' below. The Width is then set as for ten boxes.
            _Count = value
            ' Select Case 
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
                Case Else
                    _Count = 10
                    Me.Width = Me.qtbCode10.Left + Me.qtbCode10.Width + 1
            End Select
            On Error Resume Next
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            ' iterate the controls 
            For i As Integer = 1 To _Count
                Dim iName As String = "qtbCode" & i.ToString
                ' Boxes are found by their Name through the Controls collection, so a name with no
                ' matching control is skipped rather than raising an error.
                If Me.Controls.ContainsKey(iName) Then
                    Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                    ctl.Visible = True
                End If
            Next
            ' When all ten boxes are shown there is none left to hide, so the second loop is
            ' skipped.
            If _Count = 10 Then Exit Property
            For i As Integer = _Count + 1 To 10
                Dim iName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(iName) Then
                    Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                    ctl.Visible = False
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' The text is kept in _lblPayType and also pushed to the lblPT label; the click handler uses
    ''' the same text as the caption of its error message box.
    ''' </summary>
    <System.ComponentModel.Browsable(True)>
    <System.ComponentModel.DefaultValue(10)>
    <System.ComponentModel.Category("Custom")>
    Public Property lblPayType() As String
        Get
            Return _lblPayType
        End Get
        Set(value As String)
            _lblPayType = value
            Me.lblPT.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Clears all ten boxes whatever Count is, so hidden boxes are emptied too.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next
        Dim saSelections As String() = New String(Me.Count - 1) {}
        ' iterate the controls 
        For i As Integer = 1 To 10
            Dim iName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(iName) Then
                Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                ctl.Clear()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears every box first, then puts values(i - 1) into box i and formats it. A Nothing array
    ''' leaves all boxes empty. Entries past ten find no control and are dropped. Entries past Count
    ''' go into hidden boxes. Any exception ends the fill silently.
    ''' </summary>
    Public Sub SetValues(values As String())
        Me.ClearField()
        If values Is Nothing Then
            Exit Sub
        End If
        Try
            For i As Integer = 1 To values.Length
                Dim iName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(iName) Then
                    Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                    ctl.Text = values(i - 1)
                    ' 8/02/13 build 6234 enforce desired 2 decimals in monetary text boxes at all times
                    FormatNumericTextBox(ctl)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns an array of exactly Count elements, where element i - 1 holds the string returned by
    ''' FormatNumericTextBox for box i. The box is formatted in place as a side effect. An element
    ''' stays Nothing if its box is not found.
    ''' </summary>
    Public Function GetValues(Optional padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim saSelections As String() = New String(Me.Count - 1) {}
        ' iterate the controls 
        For i As Integer = 1 To Me.Count
            Dim iName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(iName) Then
                Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                ' change 6/5/08 save padded 
                saSelections(i - 1) = FormatNumericTextBox(ctl)
            End If
        Next
        Return saSelections
    End Function
    ''' <summary>
    ''' Rejects every key outside the codes 48 to 57 (digits 0 to 9). The second test then re-allows
    ''' backspace (8). That order matters: it undoes the rejection from the first test. A period
    ''' (46) is therefore refused while typing.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qtbCode1.KeyPress, qtbCode10.KeyPress, qtbCode2.KeyPress, qtbCode3.KeyPress, qtbCode4.KeyPress, qtbCode5.KeyPress, qtbCode6.KeyPress, qtbCode7.KeyPress, qtbCode8.KeyPress, qtbCode9.KeyPress
        ' close junk 
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            ' but not back space 
            e.Handled = True
        End If
        ' least x to delete 
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Selecting the whole text on entry lets the first typed digit replace the old value instead
    ''' of adding to it.
    ''' </summary>
    Private Sub TextBox_Enter(sender As Object, e As System.EventArgs) Handles qtbCode1.Enter, qtbCode10.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter, qtbCode6.Enter, qtbCode7.Enter, qtbCode8.Enter, qtbCode9.Enter
        Dim qtb As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If qtb IsNot Nothing Then
            qtb.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Copies s(i) into box i + 1 and formats it, for example s(0) into qtbCode1. It is not limited
    ''' to Count, so data can land in hidden boxes. A Nothing array changes nothing, and errors are
    ''' skipped by On Error Resume Next.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(s As String()) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Exit Sub
        For i As Integer = 0 To (s.Length - 1)
            Dim iName As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(iName) Then
                Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                ctl.Text = s(i)
                FormatNumericTextBox(ctl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Both arguments are ByRef outputs: s gets a new array of Count formatted box values, filled
    ''' the same way GetValues builds its result, and itemCount is set to Count.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ' default 
        s = New String(Me.Count - 1) {}
        itemCount = Me.Count
        ' iterate the controls 
        For i As Integer = 1 To Me.Count
            Dim iName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(iName) Then
                Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                s(i - 1) = FormatNumericTextBox(ctl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Puts an icon on the selection button and blanks its text. If loading the icon fails, the
    ''' exception is ignored and the button keeps its text.
    ''' </summary>
    Private Sub ucPayCode_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.btnPayCodeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Only the first Count boxes are formatted. It has an event-handler signature but is called
    ''' directly from the click handler.
    ''' </summary>
    Private Sub FormatNumericTextBoxes(sender As Object, e As EventArgs)
        On Error Resume Next
        For i As Integer = 1 To Me.Count
            Dim iName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(iName) Then
                Dim ctl As TELTANORTextBox = CType(Me.Controls(iName), TELTANORTextBox)
                FormatNumericTextBox(ctl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reformats a box each time it passes validation, so leaving a box always applies the numeric
    ''' formatting.
    ''' </summary>
    Private Sub qtbCode1_Validated(sender As Object, e As System.EventArgs) Handles qtbCode1.Validated, qtbCode10.Validated, qtbCode2.Validated, qtbCode3.Validated, qtbCode4.Validated, qtbCode5.Validated, qtbCode6.Validated, qtbCode7.Validated, qtbCode8.Validated, qtbCode9.Validated
        On Error Resume Next
        Dim qtb As TELTANORTextBox = DirectCast(sender, TELTANORTextBox)
        FormatNumericTextBox(qtb)
    End Sub

    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef

    ''' <summary>
    ''' Loads records through GetJobCategoryRecords for the current user, formats the visible boxes,
    ''' and then opens the selector form. Any exception is shown in a message box captioned with the
    ''' pay type label.
    ''' </summary>
    Private Sub btnPayCodeSelections_Click(sender As Object, e As EventArgs) Handles btnPayCodeSelections.Click
        Try
            Call GetJobCategoryRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")
            ' 8/02/13 build 6234 enforce desired 2 decimals in monetary text boxes at all times
            FormatNumericTextBoxes(sender, e)
            ' The form gets this control through _UCPayType. Show is modeless, so this handler
            ' returns while the form stays open.
            With New frmMasterFileSelect("user control", "pay type", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
                ._frmReport = frmReport
                ._UCPayType = CType(Me, ucMFPayType)
                .Show()
            End With
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, _lblPayType, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub
End Class
