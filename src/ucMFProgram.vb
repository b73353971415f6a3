Imports TELTANORSystem
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Row of up to ten code boxes; Count decides how many show and how many codes GetValues returns.
''' </summary>
Public Class ucMFProgram
    Private WithEvents _SelectorForm As frmMasterFileSelect
    Private _Count As Integer = 10
    Private _currDataTable As DataTable

    Private _currCodeDef As Declarations.MasterfileCodeDef

    ''' <summary>
    ''' Creates a TELTANORMasterfileCodeControl
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        On Error Resume Next

        ' Runs after InitializeComponent because it looks the boxes up in Controls; errors here do
        ' not stop construction.
        ClearField()
    End Sub


#Region "Behavior Properties"

    ''' <summary>
    ''' Determines how many pay code text boxes should appear on the control
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
     <System.ComponentModel.DefaultValue(10)> _
     <System.ComponentModel.Category("Custom")> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            'set the width of the control based on how many edit boxes are
            'present
            Select Case value
                Case 1
                    ' Width ends one pixel past the last shown box, e.g. Count 3 gives 280 + 72 +
                    ' 1 = 353.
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

            On Error Resume Next 'Suppress errors 

            ' Zero, negative or above ten all fall back to showing all ten boxes.
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If

            'set the visibility of first n number of edit boxes based on count
            For i As Integer = 1 To _Count Step 1
                ' Boxes are found by the names qtbCode1 to qtbCode10, so a renamed box is skipped
                ' without error here and in every other loop.
                Dim ctrlName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(ctrlName) Then
                    Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                    qtb.Visible = True
                End If
            Next

            ' With all ten shown there is nothing left to hide.
            If _Count = 10 Then
                Exit Property
            End If

            'turn off edit boxes not included in the count value
            For i As Integer = _Count + 1 To 10 Step 1
                Dim ctrlName As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(ctrlName) Then
                    Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                    qtb.Visible = False
                End If
            Next

        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Clears the values of all pay code edit boxes.
    ''' </summary>
    Public Sub ClearField()
        ' All ten boxes are cleared, hidden ones too, so raising Count later shows no old codes.
        On Error Resume Next

        Dim codes(Count - 1) As String

        'clear the pay code edit boxes
        For i As Integer = 1 To 10 Step 1
            Dim ctrlName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                qtb.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the values of the pay code edit boxes based on the passed
    ''' string array
    ''' </summary>
    ''' <param name="values">A string array with the values to populate to 
    ''' the pay code edit boxes</param>
    Public Sub SetValues(ByVal values() As String)
        ' Clearing first leaves every box past the end of values empty.
        Me.ClearField()
        If Not values Is Nothing Then
            Try
                'set the values in the pay code edit boxes
                For i As Integer = 1 To values.Length Step 1
                    Dim ctrlName As String = "qtbCode" & i.ToString
                    If Me.Controls.ContainsKey(ctrlName) Then
                        Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                        qtb.Text = values(i - 1)
                    End If
                Next
            Catch ex As System.Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' returns the values of the pay code edit box as a string array
    ''' </summary>
    ''' <param name="padvalues">currently unused</param>
    ''' <returns>the values in the pay code edit boxes</returns>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next 'Suppress errors 
        ' The result always has Count entries in box order; codes in hidden boxes are not
        ' returned.
        Dim codes(Count - 1) As String

        For i As Integer = 1 To Count Step 1
            Dim ctrlName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                codes(i - 1) = qtb.Text
            End If
        Next

        Return codes
    End Function

    ''' <summary>
    ''' Determines whether not any pay code value has been 
    ''' entered on the control
    ''' </summary>
    ''' <returns>Returns true if a value has been entered </returns>
    Public Function CodeEntered() As Boolean
        On Error Resume Next ' Suppress errors
        Dim codes(Count - 1) As String

        For i As Integer = 1 To Count
            Dim ctrlName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                ' Text of only spaces does not count as an entered code.
                If qtb.Text.Trim <> "" Then
                    Return True
                End If
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' selects the contents of an editbox when it receives focus
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter, qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter
        Dim tBox As Controls.TELTANORTextBox
        tBox = TryCast(sender, Controls.TELTANORTextBox)
        If Not tBox Is Nothing Then
            tBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' populates the controls with the selected values
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        ' A null result leaves all boxes unchanged.
        If s Is Nothing Then
            Exit Sub
        End If

        ' Unlike SetValues the boxes are not cleared first, so boxes past the end of s keep their
        ' earlier text.
        For i As Integer = 0 To s.Length - 1 Step 1
            Dim ctrlName As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(ctrlName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
                qtb.Text = s(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' populates the selection form
    ''' </summary>
    ''' <param name="s">Should be the values currently selected on the control</param>
    ''' <param name="itemCount">Informs the selection form how many items need
    ''' to be selected on the form</param>
    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ReDim s(Count - 1)
        ' itemCount matches the number of shown boxes, the most codes ReturnData can place in
        ' view.
        itemCount = Count


        For i As Integer = 1 To Count Step 1
            Dim ctrlName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlName) Then
                Dim qtb As Controls.TELTANORTextBox = CType(Me.Controls(ctrlName), Controls.TELTANORTextBox)
            End If
        Next


    End Sub

    ''' <summary>
    ''' sets the image of the select button
    ''' </summary>
    Private Sub ucPayCode_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Text is cleared only after the image is set, so a failed icon lookup leaves the
            ' button text as it was.
            Me.btnPayCodeSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap()
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles the validation of the pay code
    ''' </summary>
    Private Sub qtbCode1_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles qtbCode1.Validated, qtbCode10.Validated, qtbCode2.Validated, qtbCode3.Validated, qtbCode4.Validated,
                                                                                    qtbCode5.Validated, qtbCode6.Validated, qtbCode7.Validated, qtbCode8.Validated, qtbCode9.Validated
        On Error Resume Next 'Suppress errors 
        Dim qTb As Controls.TELTANORTextBox
        qTb = CType(sender, Controls.TELTANORTextBox)
    End Sub


    ''' <summary>
    ''' Shows the selection form control when the button is clicked
    ''' </summary>
    Private Sub btnPayCodeSelections_Click(sender As Object, e As EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The user number is padded to three digits, e.g. "7" becomes "007".
            With New frmMasterFileSelect("user control", "program", TELTANORClass.UserDiNo.PadLeft(3, "0"c))
                ._frmReport = My.Forms.frmReport
                ' The selection form is given this control so its results can reach it.
                ._UCProgram = Me
                ' Show is not modal, so each click opens another selection window.
                .Show()
            End With

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
