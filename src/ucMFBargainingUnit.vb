Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Up to 10 boxes for bargaining unit codes of 2 characters, and a button that opens the master
''' file selector on them.
''' </summary>
Public Class ucMFBargainingUnit
    Private Const CODE_LENGTH As Integer = 2
    Private Const MAX_BOXES As Integer = 10
    Private _Count As Integer = MAX_BOXES
    Private WithEvents _SelectorForm As frmMasterFileSelect

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClearField()

    End Sub

    ''' <summary>
    ''' The number of boxes shown, 1 to 10; any other value shows all of them. Hidden boxes are
    ''' still cleared and filled by ClearField and SetValues.
    ''' </summary>
    <System.ComponentModel.Browsable(True),
        System.ComponentModel.Category("Custom"),
        System.ComponentModel.DefaultValue(10)>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            If value <= 0 OrElse value > MAX_BOXES Then value = MAX_BOXES
            _Count = value

            Dim rightEdge As Integer = 0
            For i As Integer = 1 To MAX_BOXES
                Dim shown As Boolean = (i <= _Count)
                CodeBox(i).Visible = shown
                If shown Then rightEdge = Math.Max(rightEdge, CodeBox(i).Right)
            Next
            Me.Width = rightEdge + 1
        End Set
    End Property

    Private Function CodeBox(ByVal i As Integer) As TELTANORTextBox
        Return CType(Me.Controls("qtbCode" & i.ToString), TELTANORTextBox)
    End Function

    Public Sub ClearField()
        For i As Integer = 1 To MAX_BOXES
            CodeBox(i).Clear()
        Next
    End Sub

    ''' <summary>
    ''' Empties every box, then fills them in order from box 1; entries past the last box are
    ''' skipped.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        ClearField()
        If values Is Nothing Then Exit Sub

        For i As Integer = 1 To Math.Min(values.Length, MAX_BOXES)
            CodeBox(i).Text = values(i - 1)
        Next
    End Sub

    ''' <summary>
    ''' The codes of the first Count boxes; with padvalues each is padded with blanks to the code
    ''' length, so a blank box gives 2 blanks.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        Dim values(Count - 1) As String

        For i As Integer = 1 To Count
            values(i - 1) = If(padvalues, CodeBox(i).Text.PadRight(CODE_LENGTH), CodeBox(i).Text)
        Next
        Return values
    End Function

    ''' <summary>
    ''' The codes of the first Count boxes, each padded to the code length, as one string.
    ''' </summary>
    Public Function GetValuesString(Optional ByVal padvalues As Boolean = True) As String
        Return String.Concat(GetValues(padvalues))
    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbCode1.Enter, qtbCode2.Enter, qtbCode3.Enter, qtbCode4.Enter, qtbCode5.Enter, qtbCode6.Enter, qtbCode7.Enter, qtbCode8.Enter, qtbCode9.Enter, qtbCode10.Enter
        ' Selecting all means typing overwrites the whole code.
        CType(sender, TELTANORTextBox).SelectAll()
    End Sub

    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        If s Is Nothing Then Exit Sub

        ' Boxes past the end of s keep their text.
        For i As Integer = 1 To Math.Min(s.Length, MAX_BOXES)
            CodeBox(i).Text = s(i - 1)
        Next
    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        ' The picker starts from the shown boxes only.
        s = GetValues(False)
        itemCount = Count
    End Sub

    Private Sub ucMFBargainingUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnPayCodeSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            ' The caption is cleared so only the icon shows. If the icon cannot be loaded, the
            ' button is left as designed.
            btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The picker lists the codes of the user's district and writes the chosen ones into
            ' this control's boxes through _UCBargUnit. It is modeless, so this returns at once.
            _SelectorForm = New frmMasterFileSelect("user control", "bargaining unit", TELTANORClass.UserDiNo.PadLeft(3, "0"c))
            _SelectorForm._frmReport = frmReport
            _SelectorForm._UCBargUnit = Me
            _SelectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
