Option Explicit On
Option Strict On

Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Declarations
Imports TELTANORSystem.CoreDatabaseClass
Imports TELTANORSystem.Security
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

''' <summary>
''' A strip of up to ten two-character leave group code boxes, with a button that opens the master
''' file selector.
''' </summary>
Public Class ucMFLeaveGroup
    ' Indicates the number of textboxes visible on the screen.
    Private _Count As Integer = 10

    ' Declares the components visible on the screen.
    Private WithEvents _SelectorForm As frmMasterFileSelect

    ' Declares the table that will contain data to be populated into the selected textboxes.
    Private _currDataTable As DataTable

    ' Declares the field definition object of the table whose field will be populated.
    Private _currCodeDef As MasterfileCodeDef

    Public Sub New()
        InitializeComponent()
        ' Any error raised by ClearField here is ignored, so construction always completes.
        On Error Resume Next
        ClearField()
    End Sub

    ''' <summary>
    ''' Tells/Determines how many pay code textboxes should be visible.
    ''' <example>The example below illustrates the use of the property <b>count</b>: 
    ''' <code>
    '''  'This bit of code determines/tells how many pay code textboxes should be visible.
    '''    Dim cnt as integer = ucPayCodeGroup.count
    ''' </code>
    ''' </example>
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>Integer</returns>
    <System.ComponentModel.Browsable(True), System.ComponentModel.DefaultValue(10), System.ComponentModel.Category("Custom")> _
    Public Property Count() As Integer
        Get
            Return _Count
        End Get

        Set(ByVal Value As Integer)
            ' Records/sets the number of paycode textboxes that should be visible.
            _Count = Value

            ' Alters the size of the usercontrol to fit only the number of pay code textboxes requested.
            Select Case Value
                Case 1
                    ' The width ends one pixel past the last visible box. For three boxes that is
                    ' 176 + 21 + 1 = 198, and for ten it is 386 + 21 + 1 = 408.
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
                    ' Out-of-range counts fall back to ten boxes and their width.
                    _Count = 10
                    Me.Width = qtbCode10.Left + qtbCode10.Width + 1
            End Select

            'Sets the visibility of the code textboxes based on the number of codes requested.
            On Error Resume Next

            ' Value is tested rather than _Count, so zero, negatives and anything over ten all
            ' give ten boxes.
            If (Value <= 0) OrElse (Value > 10) Then _Count = 10

            ' Manages the visibility of the various leave group codes.
            For i As Integer = 1 To _Count
                Dim CodeControl As String = "qtbCode" + i.ToString
                ' Boxes are found by their designer Name, "qtbCode1" to "qtbCode10". A renamed box
                ' fails ContainsKey and is skipped without any error.
                If Me.Controls.ContainsKey(CodeControl) Then
                    Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                    CodeBox.Visible = True
                End If
            Next

            ' With all ten boxes shown there is nothing left to hide.
            If (_Count = 10) Then Exit Property

            For j As Integer = _Count + 1 To 10
                Dim CodeControl As String = "qtbCode" + j.ToString
                If Me.Controls.ContainsKey(CodeControl) Then
                    Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                    CodeBox.Visible = False
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' Public function that clears leave group codes.
    ''' <example>The example below illustrates the use of the
    ''' procedure <b>ClearField</b>: 
    ''' <code> In order to clear the values inside the leave group all we need to do is call the function ClearField.
    '''  ucMFLeaveGroup.ClearField()
    ''' </code>
    ''' </example>
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next
        Dim s(Count - 1) As String

        ' All ten boxes are cleared, hidden ones included, so a later increase in Count shows
        ' empty boxes.
        For i As Integer = 1 To 10
            Dim CodeControl As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(CodeControl) Then
                Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                CodeBox.Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The SetValues function sets the values of the various leave group codes.
    ''' <param name="values">An array of Strings</param>
    ''' <example>The example below illustrates the use of the
    ''' procedure <b>SetValues</b>: 
    ''' <code> 'Assuming that the screen below will be populated with two pay codes visible. The following code can set those values.
    '''  'Pay Code Group: [1][9]
    '''  dim s(count-1) as string
    '''  s(0) = "1"
    '''  s(1) = "9"
    '''  ucMFLeaveGroup.SetValues(s)
    ''' </code>
    ''' </example>
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        ' Clears the leave group codes.
        ClearField()

        ' A null array leaves every box empty, since ClearField has already run.
        If values IsNot Nothing Then
            ' Sets the appropriate values for the subsequent leave group codes.

            Try
                ' Positions follow the array, not Count, so values can land in hidden boxes.
                ' Entries past the tenth have no box and are skipped.
                For i As Integer = 1 To values.Length
                    Dim CodeControl As String = "qtbCode" + i.ToString
                    If Me.Controls.ContainsKey(CodeControl) Then
                        Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                        Dim valuetoset As String = values(i - 1)
                        CodeBox.Text = valuetoset
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The GetValues returns an array of Strings.
    ''' <retvals>An array of Strings.</retvals>
    ''' <example>The example below illustrates the use of the
    ''' procedure <b>GetValues</b>: 
    ''' <code> 'Assuming that the screen below will be populated with two pay codes visible. The following code can get those values.
    '''  'Pay Code Group: [1][9]
    '''  dim s() as string:  s = ucMFLeaveGroup.GetValues()
    ''' </code>
    ''' </example>
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        'Delegates the responsibility of getting values to an string array variable.
        On Error Resume Next
        ' The array has exactly Count entries. Hidden boxes are never read, and an entry stays
        ' Nothing if its box is missing.
        Dim vals(Count - 1) As String

        For i As Integer = 1 To Count
            Dim CodeControl As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(CodeControl) Then
                Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                vals(i - 1) = CodeBox.Text
            End If
        Next
        Return vals
    End Function
    ''' <summary>
    ''' The getvaluesasstring function returns an string. </summary>
    ''' <value>String</value>
    ''' <retvals>An string.</retvals>
    ''' <example>The example below illustrates the use of the
    ''' Function <b>getvaluesasstring </b>: 
    ''' <code> 
    '''  dim s as string:  s = ucMFLeaveGroup.getvaluesasstring
    ''' </code>
    ''' </example>
    Public Function GetValuesAsString() As String
        ' Initializes the value to be returned by this function.
        On Error Resume Next
        Dim strvalues As String = ""

        ' Delegates the responsibility of getting values to an string variable.
        For i As Integer = 1 To Count
            Dim CodeControl As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(CodeControl) Then
                Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                ' PadRight never truncates, so the result is two characters per visible box only
                ' while every code is at most two long. For example, three boxes holding "1", "AB"
                ' and "" give "1 AB  ".
                strvalues &= CodeBox.Text.PadRight(2, " "c)
            End If
        Next
        Return strvalues
    End Function

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode10.Enter, qtbCode1.Enter, qtbCode9.Enter, qtbCode8.Enter
        'Selects all text when textbox control was entered.
        Dim tb As TELTANORTextBox = TryCast(sender, TELTANORTextBox)

        If (tb IsNot Nothing) Then
            ' Selecting everything lets a typed code replace the old one in a two-character box.
            tb.SelectAll()
        End If
    End Sub

    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing Then Exit Sub

        For i As Integer = 0 To s.Length - 1
            Dim CodeControl As String = "qtbCode" + (i + 1).ToString
            If Me.Controls.ContainsKey(CodeControl) Then
                Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                ' Boxes past the end of s are not cleared and keep their earlier text. Entries
                ' past the tenth find no box and are dropped.
                CodeBox.Text = s(i)
            End If
        Next
    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        ' Sets the data handled by the Chooser form.
        ' The data itself comes from the leave group textboxes.

        On Error Resume Next
        ' The array is rebuilt at Count entries, so the selector sees only the visible boxes.
        ReDim s(Count - 1)
        itemCount = Count

        For i As Integer = 1 To Count
            Dim CodeControl As String = "qtbCode" + i.ToString
            If Me.Controls.ContainsKey(CodeControl) Then
                Dim CodeBox As TELTANORTextBox = CType(Controls(CodeControl), TELTANORTextBox)
                s((i - 1)) = CodeBox.Text
            End If
        Next
    End Sub

    Private Sub ucLeaveGroup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Loads the selector icon on the button.

        Try
            Me.btnPayCodeSelections.Image = GetTELTANORIcon("icoPROPS16").ToBitmap
            ' Clearing the text leaves only the icon. If the icon fails to load, the error is
            ' swallowed and the button keeps its designer look.
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPayCodeSelections.Click
        'Opens the master file selector for leave groups.
        Try
            Dim SelectorForm As New frmMasterFileSelect("user control", "leave group", "")
            SelectorForm._frmReport = frmReport
            SelectorForm._UCLeaveGroup = (Me)
            ' Show is modeless, so this returns before any code is picked, and each click opens
            ' another selector.
            SelectorForm.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
