' A user control that holds up to ten district drop-downs, of which Count decides how many are
' shown and how wide the control is. On Load every box gets the same list: a blank entry first,
' then one "code - name" entry per district the user may pick, and the user's own district is
' always included. ClearField, SetValues, GetValues and CodeEntered all find the boxes by building
' the names qcmbSSNDi1 to qcmbSSNDi10. All except ClearField work only on the first Count boxes.
Imports System.ComponentModel
Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.Databases.PERPAY


Public Class ucMFDistrict

    Private WithEvents _SelectorForm As frmMasterFileSelect
    Private _Count As Integer = 10
    Private _currDataTable As DataTable
    Private _currCodeDef As Declarations.MasterfileCodeDef
    Private holdLDistrictName As String


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' The boxes are still empty when this runs, so the ListCount check in ClearField skips
        ' every box and nothing is selected until Load fills the lists.
        Call ClearField()

    End Sub


    <Browsable(True), DefaultValue(10), Category("Custom")>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            ' For Count = 3 the control is trimmed to one pixel past the right edge of qcmbSSNDi3.
            ' Any value outside 1 to 10 falls to Case Else, so _Count becomes 10 and all boxes are
            ' shown.
            _Count = value
            Select Case value
                Case 1
                    Me.Width = qcmbSSNDi1.Left + qcmbSSNDi1.Width + 1
                Case 2
                    Me.Width = qcmbSSNDi2.Left + qcmbSSNDi2.Width + 1
                Case 3
                    Me.Width = qcmbSSNDi3.Left + qcmbSSNDi3.Width + 1
                Case 4
                    Me.Width = qcmbSSNDi4.Left + qcmbSSNDi4.Width + 1
                Case 5
                    Me.Width = qcmbSSNDi5.Left + qcmbSSNDi5.Width + 1
                Case 6
                    Me.Width = qcmbSSNDi6.Left + qcmbSSNDi6.Width + 1
                Case 7
                    Me.Width = qcmbSSNDi7.Left + qcmbSSNDi7.Width + 1
                Case 8
                    Me.Width = qcmbSSNDi8.Left + qcmbSSNDi8.Width + 1
                Case 9
                    Me.Width = qcmbSSNDi9.Left + qcmbSSNDi9.Width + 1
                Case 10
                    Me.Width = qcmbSSNDi10.Left + qcmbSSNDi10.Width + 1
                Case Else
                    _Count = 10
                    Me.Width = qcmbSSNDi10.Left + qcmbSSNDi10.Width + 1

            End Select

            'Toggle Visibility off for boxes exceeding value in count
            On Error Resume Next
            If value <= 0 OrElse value > 10 Then
                _Count = 10
            End If
            ' Boxes 1 to _Count are made visible and the rest are hidden, so Count = 3 shows boxes
            ' 1 to 3 and hides 4 to 10. When _Count is 10 there is nothing to hide, so the setter
            ' returns early.
            For idx As Integer = 1 To _Count
                Dim controlName As String = "qcmbSSNDi" & idx.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                    ' Controls.Item returns a plain Control, and this assignment relies on an
                    ' implicit cast to the combo type.
                    c = Me.Controls.Item(controlName)
                    c.Visible = True
                End If
            Next idx
            If _Count = 10 Then
                Exit Property
            End If
            For idx As Integer = _Count + 1 To 10
                Dim controlName As String = "qcmbSSNDi" & idx.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                    c = Me.Controls.Item(controlName)
                    c.Visible = False
                End If
            Next idx

        End Set
    End Property

    Public Sub ClearField()
        On Error Resume Next

        Dim arrDis(0 To Count - 1) As String

        'Init all boxes with no selection
        For i As Integer = 1 To 10
            Dim controlName As String = "qcmbSSNDi" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                c = Me.Controls.Item(controlName)
                If c.ListCount > 0 Then
                    c.SelectedIndex = 0
                End If
            End If
        Next

    End Sub
    Public Sub SetValues()

        ' Resetting first means any box that SetDistrictCombo does not set keeps the blank entry.
        ClearField()

        ' Each visible box is passed to frmReport.SetDistrictCombo with the key "Dist1", "Dist2"
        ' and so on. An exception ends the loop, so boxes after the failing one keep their blank
        ' entry.
        Try
            For i As Integer = 1 To Me.Count
                Dim controlName As String = "qcmbSSNDi" & i.ToString
                If Me.Controls.ContainsKey(controlName) Then
                    Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                    c = Me.Controls.Item(controlName)
                    frmReport.SetDistrictCombo(c, "Dist" + i.ToString)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub
    Public Function GetValues(Optional padvalues As Boolean = True) As String()
        On Error Resume Next

        ' The array has one slot per visible box. An error under Resume Next, such as a box with
        ' no selected item, leaves that slot Nothing.
        Dim arrDis(0 To Count - 1) As String

        For i As Integer = 1 To Me.Count
            Dim controlName As String = "qcmbSSNDi" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                c = Me.Controls.Item(controlName)
                ' Only the first two characters of the selected entry are kept, so the blank entry
                ' gives two spaces rather than an empty string.
                arrDis(i - 1) = c.SelectedItem.ToString().Substring(0, 2)
            End If
        Next

        Return arrDis

    End Function

    Public Function CodeEntered() As Boolean
        On Error Resume Next

        Dim arrDis(0 To Count - 1) As String

        For i As Integer = 1 To Me.Count
            Dim controlName As String = "qcmbSSNDi" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim c As TELTANORSystem.GUI.Controls.TELTANORComboBox
                c = Me.Controls.Item(controlName)
                ' The blank entry is all spaces, so after Trim a box still showing it does not
                ' count as entered.
                If c.Text.Trim <> "" Then
                    Return True
                End If
            End If
        Next

        Return False
    End Function


    Private Sub ucMFDistrict_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim areaitem As String = Nothing

        Dim sqlStringType As New Text.StringBuilder
        ' This all-space entry goes in first, so index 0 in every box means no district chosen.
        areaitem = "       "
        qcmbSSNDi1.AddItem(areaitem)
        qcmbSSNDi2.AddItem(areaitem)
        qcmbSSNDi3.AddItem(areaitem)
        qcmbSSNDi4.AddItem(areaitem)
        qcmbSSNDi5.AddItem(areaitem)
        qcmbSSNDi6.AddItem(areaitem)
        qcmbSSNDi7.AddItem(areaitem)
        qcmbSSNDi8.AddItem(areaitem)
        qcmbSSNDi9.AddItem(areaitem)
        qcmbSSNDi10.AddItem(areaitem)

        For Each dict As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In EntryPoint._DistrictDictionary
            Dim disCode As String = DirectCast(dict.Value, DISTRICT).No
            ' The user's own district name is saved here so the fallback below can use it.
            If disCode = TELTANORNetBase.TELTANORClass.UserDiNo Then
                holdLDistrictName = DirectCast(dict.Value, DISTRICT).Name
            End If
            ' A district is skipped only when IsDistrictAllowed rejects it and it is not the
            ' user's own district.
            If Not modGlobal.IsDistrictAllowed(disCode) And DirectCast(dict.Value, DISTRICT).No <> TELTANORNetBase.TELTANORClass.UserDiNo Then
                Continue For
            End If
            areaitem = disCode & " - " & DirectCast(dict.Value, DISTRICT).Name
            ' The check looks only at box 1, which is enough because all ten boxes get the same
            ' entries in the same order.
            If qcmbSSNDi1.Items.Contains(areaitem) Then
                Continue For
            End If
            qcmbSSNDi1.AddItem(areaitem)
            qcmbSSNDi2.AddItem(areaitem)
            qcmbSSNDi3.AddItem(areaitem)
            qcmbSSNDi4.AddItem(areaitem)
            qcmbSSNDi5.AddItem(areaitem)
            qcmbSSNDi6.AddItem(areaitem)
            qcmbSSNDi7.AddItem(areaitem)
            qcmbSSNDi8.AddItem(areaitem)
            qcmbSSNDi9.AddItem(areaitem)
            qcmbSSNDi10.AddItem(areaitem)
        Next


        ' This fallback runs only when no district was added after the blank entry, which means
        ' the user's district was not in the dictionary. In that case holdLDistrictName was never
        ' set, so the entry is the code followed by " - " with no name.
        If qcmbSSNDi1.Items.Count <= 1 Then
            qcmbSSNDi1.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi2.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi3.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi4.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi5.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi6.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi7.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi8.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi9.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            qcmbSSNDi10.Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
        End If

        ' Every box starts on the blank entry.
        qcmbSSNDi1.SelectedIndex = 0
        qcmbSSNDi2.SelectedIndex = 0
        qcmbSSNDi3.SelectedIndex = 0
        qcmbSSNDi4.SelectedIndex = 0
        qcmbSSNDi5.SelectedIndex = 0
        qcmbSSNDi6.SelectedIndex = 0
        qcmbSSNDi7.SelectedIndex = 0
        qcmbSSNDi8.SelectedIndex = 0
        qcmbSSNDi9.SelectedIndex = 0
        qcmbSSNDi10.SelectedIndex = 0

    End Sub
End Class
