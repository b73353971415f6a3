' A user control shows up to ten text boxes, named qtbCode1 to qtbCode10, as one row of codes,
' with a label and a button that opens a master-file selector. Count decides how many boxes are
' visible and how wide the control is. Values move in and out of the boxes by position through
' SetValues and GetValues. While _SelectorForm holds a selector form, its SetupData and ReturnData
' events use the same position mapping to read the visible boxes and write them back.
Imports System.ComponentModel
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucMFPackageCode
    Private WithEvents _SelectorForm As frmMasterFileSelect
    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef

#Region " designer interface "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Errors from the first clear are ignored, so a failure there never stops the control from
        ' being built.
        On Error Resume Next
        ClearField()
    End Sub

    <Category("Custom"), DefaultValue(10), Browsable(True)>
    Public Property Count As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            ' The width ends one pixel past the last shown box, e.g. Count 3 gives 208 + 21 + 1 =
            ' 230. Values outside 1 to 10 store 10 and take the width of ten boxes.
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
            If (value <= 0 OrElse value > 10) Then
                _Count = 10
            End If
            ' Boxes are found by name, and ContainsKey skips any name that has no control. For
            ' example, Count 3 shows qtbCode1 to qtbCode3 and hides qtbCode4 to qtbCode10, while 0
            ' or 11 is stored as 10 and shows all ten.
            For i As Integer = 1 To _Count
                Dim ctrlname = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(ctrlname) Then
                    Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    mictrl.Visible = True
                End If
            Next i
            If _Count = 10 Then Return
            For i As Integer = _Count + 1 To 10
                Dim ctrlname = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(ctrlname) Then
                    Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    mictrl.Visible = False
                End If
            Next i
        End Set
    End Property

    Public Property Title As String
        Get
            Return lblEmployer.Text
        End Get
        Set(ByVal value As String)
            lblEmployer.Text = value
        End Set
    End Property

    Public Sub ClearField()
        On Error Resume Next
        Dim values(_Count - 1) As String
        ' All ten boxes are cleared whatever Count is, so hidden boxes are emptied too.
        For i As Integer = 1 To 10
            Dim ctrlname = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlname) Then
                Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                mictrl.Clear()
            End If
        Next i
    End Sub

    Public Sub SetValues(values As String())
        Me.ClearField()
        If values Is Nothing Then Return
        Try
            ' Element i-1 goes into box i. Elements past the tenth have no matching box and are
            ' skipped, and elements past Count still fill hidden boxes. Boxes beyond the array's
            ' length stay empty from the clear above.
            For i As Integer = 1 To values.Length
                Dim ctrlname As String = "qtbCode" & i.ToString
                If Me.Controls.ContainsKey(ctrlname) Then
                    Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Dim codeStr As String = values(i - 1)
                    mictrl.Text = codeStr
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Function GetValues(Optional padvalues As Boolean = True) As String()
        On Error Resume Next
        ' The result always has Count elements. An element whose box cannot be found stays Nothing
        ' rather than an empty string, so Count 3 returns three texts from qtbCode1 to qtbCode3.
        Dim values(_Count - 1) As String
        For i As Integer = 1 To _Count
            Dim ctrlname As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlname) Then
                Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                values(i - 1) = mictrl.Text
            End If
        Next
        Return values
    End Function

    Private Sub TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles qtbCode10.Enter, qtbCode9.Enter, _
        qtbCode8.Enter, qtbCode7.Enter, qtbCode6.Enter, qtbCode5.Enter, qtbCode4.Enter, qtbCode3.Enter, qtbCode2.Enter, qtbCode1.Enter

        Dim txt = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txt IsNot Nothing Then
            ' Selecting all on entry lets a typed code replace the old one instead of being added
            ' to it.
            txt.SelectAll()
        End If
    End Sub


    Private Sub _SelectorForm_ReturnData(s() As String) Handles _SelectorForm.ReturnData
        On Error Resume Next
        If s Is Nothing OrElse s Is Nothing Then Exit Sub
        ' Returned entry i goes into box i+1. Boxes past the returned array's length keep their
        ' current text, because nothing clears them here.
        For i As Integer = 0 To s.Length - 1
            Dim ctrlname = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(ctrlname) Then
                Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                mictrl.Text = s(i)
            End If
        Next

    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ' The ByRef array is resized to Count and filled from the visible boxes, so the selector
        ' receives exactly as many slots as are shown, along with their current text.
        ReDim s(_Count - 1)
        itemCount = _Count
        For i As Integer = 1 To _Count
            Dim ctrlname = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(ctrlname) Then
                Dim mictrl = DirectCast(Me.Controls(ctrlname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                s(i - 1) = mictrl.Text
            End If
        Next

    End Sub

    Private Sub ucLeaveGroup_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If fetching the icon throws, the next line is skipped, so the button keeps its
            ' designer text instead of going blank.
            Me.btnPayCodeSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            Me.btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnPayCodeSelections_Click(sender As Object, e As EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' A new selector form is built on each click and given this control and frmReport.
            ' Show opens it without blocking, so this handler returns while the form stays open.
            ' Any error while creating the form is swallowed and no form appears.
            Dim selectorForm As New frmMasterFileSelect("user control", "package code", "")
            selectorForm._frmReport = frmReport
            selectorForm._UCPackageCode = Me
            selectorForm.Show()
        Catch ex As Exception

        End Try

    End Sub
#End Region

End Class
