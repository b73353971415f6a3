''' <summary>
''' A user control shows up to ten code text boxes, qtbCode1 to qtbCode10, and moves their values in
''' and out as a string array or as one string of two-character slots. Count decides how many boxes
''' are visible and how wide the control is. GetValues, GetValuesAsString and the SetupData handler
''' read only the first Count boxes. ClearField, SetValues and the ReturnData handler can touch any
''' of the ten boxes. The button opens frmMasterFileSelect with a reference back to this control,
''' and the two selector handlers trade box texts with the form stored in _SelectorForm.
''' </summary>
Public Class ucMFEmpType
    ''' <summary>
    ''' Holds the number of boxes in use; the default of 10 matches the DefaultValue attribute on
    ''' Count.
    ''' </summary>
    Dim _Count As Integer = 10
    ''' <summary>
    ''' WithEvents is needed for the ReturnData and SetupData handlers below to be wired to whatever
    ''' form is stored in this field.
    ''' </summary>
    Dim WithEvents _SelectorForm As frmMasterFileSelect
    Dim _currDataTable As DataTable
    Dim _currCodeDef As Declarations.MasterfileCodeDef

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' On Error Resume Next lets construction finish even if clearing the boxes fails.
        ClearField()

    End Sub

    ''' <summary>
    ''' Browsable and Category list Count in the designer's Custom group, so the visible width can
    ''' be set at design time.
    ''' </summary>
    <System.ComponentModel.Browsable(True),
        System.ComponentModel.Category("Custom"),
        System.ComponentModel.DefaultValue(10)>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            Dim i As Integer
            Dim controlName As String

            ' For 1 to 10 the width ends one pixel past the last shown box. Count 3 gives 176 + 21
            ' + 1 = 198, and Count 10 gives 408. Any other value resets the count to 10 and takes
            ' the width of Count 10.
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
            ' Applies the same reset as Case Else, so the show and hide loops stay within boxes 1
            ' to 10.
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If

            ' Shows boxes 1 to _Count; any name with no matching control is skipped.
            For i = 1 To _Count
                controlName = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    curTextBox.Visible = True
                End If
            Next

            ' When all ten boxes are shown there is nothing to hide.
            If _Count = 10 Then Exit Property

            ' Hides the boxes past the count, so Count 3 hides boxes 4 to 10 even if an earlier,
            ' larger count had shown them.
            For i = (_Count + 1) To 10
                controlName = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    curTextBox.Visible = False
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Clears all ten boxes whatever Count is, so hidden boxes are emptied too.
    ''' </summary>
    Public Sub ClearField()
        Dim i As Integer
        Dim controlName As String

        On Error Resume Next
        Dim values(Count - 1) As String

        For i = 1 To 10
            controlName = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                curTextBox.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears first so no stale text stays past the array's end, then puts values(0) in box 1.
    ''' Entries past the tenth find no control and are skipped. Count is not checked, so hidden
    ''' boxes can receive text.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        Dim i As Integer
        Dim controlName As String

        Call ClearField()
        If values Is Nothing Then Exit Sub

        Try
            For i = 1 To values.Length
                controlName = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Dim value As String = values(i - 1)
                    curTextBox.Text = value
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each box takes two characters, so "A1B2" puts "A1" in box 1 and "B2" in box 2. Once the next
    ''' slice would run past the end, Substring throws and the empty Catch stops the loop, keeping
    ''' the boxes already filled. With "A1B", the lone "B" is dropped.
    ''' </summary>
    Public Sub SetValuesFromString(ByVal values As String)
        Dim i As Integer
        Dim controlName As String

        Call ClearField()
        If values Is Nothing Then Exit Sub

        Try
            For i = 1 To values.Length
                controlName = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Dim value As String = values.Substring((i - 1) * 2, 2)
                    curTextBox.Text = value
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns an array of exactly Count entries taken from the visible boxes. An entry whose box
    ''' is not found stays Nothing.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        Dim i As Integer
        Dim controlName As String

        On Error Resume Next
        Dim values(Count - 1) As String

        For i = 1 To Count
            controlName = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                values(i - 1) = curTextBox.Text
            End If
        Next

        Return values
    End Function

    ''' <summary>
    ''' Pads each box to two characters and does not truncate, so with Count 2 and texts "A" and ""
    ''' the result is "A   ". SetValuesFromString reads this back correctly only while every box
    ''' holds at most two characters.
    ''' </summary>
    Public Function GetValuesAsString() As String
        Dim i As Integer
        Dim controlName As String

        On Error Resume Next
        Dim values As String = ""

        For i = 1 To Count
            controlName = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                values = values & curTextBox.Text.PadRight(2, " "c)
            End If
        Next

        Return values
    End Function

    ''' <summary>
    ''' Selecting all text on entry means typing replaces the whole code instead of inserting into
    ''' it.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter, qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim curTB As TELTANORSystem.GUI.Controls.TELTANORTextBox

        curTB = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If curTB IsNot Nothing Then
            curTB.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' s(0) goes to box 1. Boxes past the end of s keep their text, and entries past the tenth are
    ''' skipped.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next

        Dim i As Integer
        Dim controlName As String

        If s Is Nothing Then Exit Sub

        For i = 0 To s.Length - 1
            controlName = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                curTextBox.Text = s(i)
            End If
        Next

    End Sub

    ''' <summary>
    ''' s and itemCount are ByRef, so the raising form gets back an array sized to Count, filled
    ''' with the visible box texts.
    ''' </summary>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next

        Dim i As Integer
        Dim controlName As String

        ReDim s(Count - 1)
        itemCount = Count
        For i = 1 To Count
            controlName = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim curTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = CType(Me.Controls(controlName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                s(i - 1) = curTextBox.Text
            End If
        Next

    End Sub

    ''' <summary>
    ''' If the icon cannot be loaded, the empty Catch leaves the button as designed.
    ''' </summary>
    Private Sub ucMFEmpType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnPayCodeSelections.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The form gets this control through _UCEmpType and the report form through _frmReport. Show
    ''' is non-modal, so this handler returns straight away while the selector stays open.
    ''' </summary>
    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            Dim selectorForm As New frmMasterFileSelect("user control", "Emp Type", "") With {
                ._frmReport = My.Forms.frmReport,
                ._UCEmpType = Me
            }

            selectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
