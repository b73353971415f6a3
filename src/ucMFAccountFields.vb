''' <summary>
''' A user control holding up to twelve rows, each pairing a qtxtField box with a
''' qtxtRangeFrom/qtxtRangeTo pair. Every box is reached by adding the row number to its base name
''' and looking that name up in Controls. Count sets how many rows are visible and how many slots
''' the Get*Values arrays hold. Callers load the control with SetValues, SetFromValues and
''' SetToValues, and read it back with the Get*Values functions, which upper-case each entry. A
''' row's range boxes become editable and length-limited only when its field text matches a Mnemonic
''' in CurrDataTable; the field Validated handler and SetFieldLengths apply this rule, and the range
''' boxes zero-pad themselves and fill a blank partner when validated.
''' </summary>
Public Class ucMFAccountFields

    ''' <summary>
    ''' The selector form whose ReturnData and SetupData events are handled below.
    ''' </summary>
    Private WithEvents _SelectorForm As frmMasterFileSelect
    ''' <summary>
    ''' Number of visible rows; starts at 12 to agree with the DefaultValue attribute on Count.
    ''' </summary>
    Dim _Count As Integer = 12

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        On Error Resume Next
        ' Runs before CurrDataTable can be set. Every field box is empty at this point, so
        ' SetFieldLengths never consults the table; it only leaves each range box empty and
        ' non-editable.
        ClearField()

    End Sub

    ''' <summary>
    ''' These attributes expose Count in the designer's Custom category, and DefaultValue 12 keeps
    ''' the designer from serializing the default.
    ''' </summary>
    <System.ComponentModel.Browsable(True)>
    <System.ComponentModel.DefaultValue(12)>
    <System.ComponentModel.Category("Custom")>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            _Count = value
            ' The width comes from the raw value before it is clamped. A value of 1 or 2 ends the
            ' control at qtxtRangeTo1 or qtxtRangeTo2's right edge, and every other value,
            ' including 0 or 20, uses qtxtRangeTo3's edge.
            Select Case value
                Case 1
                    Me.Width = qtxtRangeTo1.Left + qtxtRangeTo1.Width + 1
                Case 2
                    Me.Width = qtxtRangeTo2.Left + qtxtRangeTo2.Width + 1
                Case 3
                    Me.Width = qtxtRangeTo3.Left + qtxtRangeTo3.Width + 1
                Case Else
                    Me.Width = qtxtRangeTo3.Left + qtxtRangeTo3.Width + 1
            End Select
            On Error Resume Next
            ' Out-of-range values fall back to 12, so after any set the field holds 1 through 12;
            ' for example, setting 0 shows all twelve rows.
            If value <= 0 OrElse value > 12 Then
                _Count = 12
            End If
            ' Shows rows 1 to _Count; any name with no matching control is skipped by ContainsKey.
            For i As Integer = 1 To _Count
                Dim textBoxName As String = "qtxtRangeTo" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = True
                End If
                textBoxName = "qtxtRangeFrom" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = True
                End If
                textBoxName = "qtxtField" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = True
                End If
            Next

            ' All rows are already visible, so there is nothing to hide.
            If _Count = 12 Then Exit Property

            ' Hides the remaining rows; for example, Count 5 shows rows 1–5 and hides rows 6–12.
            ' Hidden rows keep their text, but the Get*Values functions read only the first Count
            ' rows.
            For i As Integer = _Count + 1 To 12
                Dim textBoxName As String = "qtxtRangeTo" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = False
                End If
                textBoxName = "qtxtRangeFrom" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = False
                End If
                textBoxName = "qtxtField" & i.ToString
                If Me.Controls.ContainsKey(textBoxName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(textBoxName)
                    textbox.Visible = False
                End If
            Next


        End Set
    End Property

    ''' <summary>
    ''' Empties all twelve rows whatever Count is, then calls SetFieldLengths. With every field now
    ''' blank, it finds no length, so it leaves the range boxes of rows 1 through Count empty and
    ''' non-editable.
    ''' </summary>
    Public Sub ClearField()
        On Error Resume Next

        Dim values(Count - 1) As String

        For i As Integer = 1 To 12
            Dim controlName As String = "qtxtRangeTo" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                ' With MaxLength at 0, the range Validated handlers pad nothing until a field
                ' lookup sets a real length, because no text is shorter than 0.
                textbox.MaxLength = 0
                textbox.Clear()
            End If
            controlName = "qtxtRangeFrom" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                textbox.MaxLength = 0
                textbox.Clear()
            End If
            controlName = "qtxtField" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                textbox.Clear()
            End If
        Next
        SetFieldLengths()
    End Sub

    ''' <summary>
    ''' Clears everything first, then writes values(0) into qtxtField1, values(1) into qtxtField2,
    ''' and so on; entries past the twelfth find no control. The range boxes stay non-editable
    ''' afterwards, because neither the mnemonic lookup nor SetFieldLengths runs here.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)

        ClearField()
        If values Is Nothing Then
        Else
            ' Any exception stops the loop silently and keeps the rows already written.
            Try
                For i As Integer = 1 To values.Length
                    Dim controlName As String = "qtxtField" & i.ToString
                    If Me.Controls.ContainsKey(controlName) Then
                        Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                        Dim value As String = values(i - 1)
                        textbox.Text = value
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike SetValues, this does not clear first, so rows beyond values.Length keep their current
    ''' RangeTo text; values(0) goes to qtxtRangeTo1 and so on.
    ''' </summary>
    Public Sub SetToValues(ByVal values() As String)

        If values Is Nothing Then
        Else
            Try
                For i As Integer = 1 To values.Length
                    Dim controlName As String = "qtxtRangeTo" & i.ToString
                    If Me.Controls.ContainsKey(controlName) Then
                        Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                        Dim value As String = values(i - 1)
                        textbox.Text = value
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern as SetToValues for the RangeFrom boxes. A later SetFieldLengths cuts
    ''' these values to the looked-up length, or blanks them when the row's mnemonic has no match.
    ''' </summary>
    Public Sub SetFromValues(ByVal values() As String)

        If values Is Nothing Then
        Else
            Try
                For i As Integer = 1 To values.Length
                    Dim controlName As String = "qtxtRangeFrom" & i.ToString
                    If Me.Controls.ContainsKey(controlName) Then
                        Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                        Dim value As String = values(i - 1)
                        textbox.Text = value
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns Count upper-cased entries, one per visible row in row order; a slot stays Nothing
    ''' only when its control is absent.
    ''' </summary>
    Public Function GetFieldValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim values(Count - 1) As String

        For i As Integer = 1 To Count
            Dim controlName As String = "qtxtField" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                values(i - 1) = textbox.Text.ToUpper
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Same shape as GetFieldValues, reading the RangeFrom boxes.
    ''' </summary>
    Public Function GetFromValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim values(Count - 1) As String

        For i As Integer = 1 To Count
            Dim controlName As String = "qtxtRangeFrom" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                values(i - 1) = textbox.Text.ToUpper
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Same shape as GetFieldValues, reading the RangeTo boxes.
    ''' </summary>
    Public Function GetToValues(Optional ByVal padvalues As Boolean = True) As String()
        On Error Resume Next
        Dim values(Count - 1) As String

        For i As Integer = 1 To Count
            Dim controlName As String = "qtxtRangeTo" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                values(i - 1) = textbox.Text.ToUpper
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Selecting all the text on entry lets a newly typed mnemonic replace the old one.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtField9.Enter, qtxtField12.Enter, qtxtField6.Enter, qtxtField3.Enter, qtxtField11.Enter, qtxtField8.Enter, qtxtField5.Enter, qtxtField2.Enter, qtxtField10.Enter, qtxtField7.Enter, qtxtField4.Enter, qtxtField1.Enter

        Dim objTextBox As QSSSystem.GUI.Controls.QSSTextBox = TryCast(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If objTextBox IsNot Nothing Then
            objTextBox.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Copies each returned string into the control named qtbCode plus its 1-based position, so
    ''' s(0) goes to qtbCode1; names with no control are skipped.
    ''' </summary>
    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData

        On Error Resume Next
        If s Is Nothing Then Exit Sub
        For i As Integer = 0 To s.Length - 1
            Dim controlName As String = "qtbCode" & (i + 1).ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
                textbox.Text = s(i)
            End If

        Next
    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        On Error Resume Next
        ' Gives the selector an array of Count empty slots and reports Count as the item count.
        ReDim s(Count - 1)
        itemCount = Count
        For i As Integer = 1 To Count
            Dim controlName As String = "qtbCode" & i.ToString
            If Me.Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Me.Controls(controlName)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Replaces the button's caption with the icoPROPS16 icon; if the icon lookup fails, the
    ''' designer's image and text remain.
    ''' </summary>
    Private Sub ucPayCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            qbttnField.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoPROPS16").ToBitmap
            qbttnField.Text = ""
        Catch ex As Exception
        End Try

    End Sub

    Private _currDataTable As DataTable
    ''' <summary>
    ''' Field lookups read the Mnemonic and Length columns of this table, so it must be set before
    ''' field validation or SetFieldLengths can enable any range box.
    ''' </summary>
    Public Property CurrDataTable As DataTable
        Get
            Return _currDataTable
        End Get
        Set(value As DataTable)
            _currDataTable = value
        End Set
    End Property

    Private _currCodeDef As RalviDor.Declarations.MasterfileCodeDef

    ''' <summary>
    ''' Upper-cases the field text and scans CurrDataTable for rows whose Mnemonic equals it. The
    ''' last matching row's Length, converted from its string form, becomes lngth.
    ''' </summary>
    Private Sub qtxtField1_Validated(sender As Object, e As EventArgs) Handles qtxtField12.Validated, qtxtField11.Validated, qtxtField8.Validated, qtxtField7.Validated, qtxtField6.Validated, qtxtField5.Validated, qtxtField4.Validated, qtxtField3.Validated, qtxtField2.Validated, qtxtField10.Validated, qtxtField1.Validated, qtxtField9.Validated
        On Error Resume Next
        Dim myField As QSSSystem.GUI.Controls.QSSTextBox = CType(sender, QSSSystem.GUI.Controls.QSSTextBox)
        Dim lngth As Integer = 0
        Dim FieldName As String = ""
        Dim controlName As String = ""

        If Not myField.Text Is Nothing Then

            myField.Text = myField.Text.ToUpper
            Dim i As Integer = 0

            For i = 0 To _currDataTable.Rows.Count - 1
                If myField.Text = _currDataTable.Rows(i).Item("Mnemonic").ToString Then
                    lngth = _currDataTable.Rows(i).Item("Length").ToString
                End If
            Next

            ' "qtxtField" is 9 characters long, so the row number starts at position 10:
            ' "qtxtField7" (10 long) yields "7", and "qtxtField12" yields "12".
            If myField.Name.ToString.Length = 10 Then
                controlName = "qtxtRangeFrom" & Mid(myField.Name.ToString, 10, 1)
            Else
                controlName = "qtxtRangeFrom" & Mid(myField.Name.ToString, 10, 2)
            End If

            If Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                ' A found length makes the box editable and cuts its text to fit; for example,
                ' length 4 turns "123456" into "1234". No match leaves lngth at 0, which blanks
                ' the box and locks it.
                If lngth <> 0 Then
                    textbox.MaxLength = lngth
                    If lngth < textbox.Text.Length Then
                        textbox.Text = Mid(textbox.Text, 1, lngth)
                    End If
                    textbox.Editable = True
                Else
                    textbox.Text = ""
                    textbox.Editable = False
                End If
            End If

            ' Applies the same rule to the row's RangeTo box.
            If myField.Name.ToString.Length = 10 Then
                controlName = "qtxtRangeTo" & Mid(myField.Name.ToString, 10, 1)
            Else
                controlName = "qtxtRangeTo" & Mid(myField.Name.ToString, 10, 2)
            End If
            If Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                If lngth <> 0 Then
                    textbox.MaxLength = lngth
                    If lngth < textbox.Text.Length Then
                        textbox.Text = Mid(textbox.Text, 1, lngth)
                    End If
                    textbox.Editable = True
                Else
                    textbox.Text = ""
                    textbox.Editable = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the selector non-modally, passing the report form's default instance and this control
    ''' so the selector can reach both; any failure to open is swallowed.
    ''' </summary>
    Private Sub qbttnField_Click(sender As Object, e As EventArgs) Handles qbttnField.Click
        Try
            Dim currForm As New frmMasterFileSelect("user control", "field", "")
            currForm._frmReport = My.Forms.frmReport
            currForm._UCAccountField = Me
            currForm.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reapplies the Validated handler's field-to-range length rule to rows 0 through Count, with
    ''' no focus change needed. Blank fields are not looked up, so their rows' range boxes are
    ''' emptied and locked, and names with no control are skipped.
    ''' </summary>
    Public Sub SetFieldLengths()
        For i As Integer = 0 To Count

            On Error Resume Next
            ' A Dim with an initializer inside the loop resets lngth to 0 on each pass, so one
            ' row's length cannot carry over to the next.
            Dim lngth As Integer = 0
            Dim FieldName As String = ""
            Dim controlName As String = "qtxtField" & i.ToString
            If Controls.ContainsKey(controlName) Then
                Dim myField As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                If Not myField.Text Is Nothing AndAlso myField.Text.Trim.Length > 0 Then

                    myField.Text = myField.Text.ToUpper
                    Dim j As Integer = 0

                    For j = 0 To _currDataTable.Rows.Count - 1
                        If myField.Text = _currDataTable.Rows(j).Item("Mnemonic").ToString Then
                            lngth = _currDataTable.Rows(j).Item("Length").ToString
                        End If
                    Next
                End If

                controlName = "qtxtRangeFrom" & i.ToString
                If Controls.ContainsKey(controlName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                    If lngth <> 0 Then
                        textbox.MaxLength = lngth
                        If lngth < textbox.Text.Length Then
                            textbox.Text = Mid(textbox.Text, 1, lngth)
                        End If
                        textbox.Editable = True
                    Else
                        textbox.Text = ""
                        textbox.Editable = False
                    End If
                End If

                controlName = "qtxtRangeTo" & i.ToString
                If Controls.ContainsKey(controlName) Then
                    Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                    If lngth <> 0 Then
                        textbox.MaxLength = lngth
                        If lngth < textbox.Text.Length Then
                            textbox.Text = Mid(textbox.Text, 1, lngth)
                        End If
                        textbox.Editable = True
                    Else
                        textbox.Text = ""
                        textbox.Editable = False
                    End If
                End If
            End If

        Next

    End Sub

    Private tmpMFieldMaster As QSSSystem.Databases.GLDSYS.M_FIELD_MASTER

    ''' <summary>
    ''' When a RangeFrom box loses focus holding non-blank text, it is zero-padded on the left to
    ''' MaxLength; for example, MaxLength 6 turns "42" into "000042". Text already at or past
    ''' MaxLength is left as it is.
    ''' </summary>
    Private Sub qtxtRangeFrom1_Validated(sender As Object, e As EventArgs) Handles qtxtRangeFrom12.Validated, qtxtRangeFrom11.Validated, qtxtRangeFrom10.Validated, qtxtRangeFrom9.Validated, qtxtRangeFrom8.Validated, qtxtRangeFrom7.Validated, qtxtRangeFrom6.Validated, qtxtRangeFrom5.Validated, qtxtRangeFrom4.Validated, qtxtRangeFrom3.Validated, qtxtRangeFrom2.Validated, qtxtRangeFrom1.Validated
        On Error Resume Next
        Dim MyFieldRangeTextbox As QSSSystem.GUI.Controls.QSSTextBox = CType(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If Not MyFieldRangeTextbox.Text Is Nothing AndAlso MyFieldRangeTextbox.Text.Trim <> "" Then
            If MyFieldRangeTextbox.Text.Length < MyFieldRangeTextbox.MaxLength Then
                MyFieldRangeTextbox.Text = MyFieldRangeTextbox.Text.PadLeft(MyFieldRangeTextbox.MaxLength, "0"c)
            End If

            Dim controlName As String = ""
            ' "qtxtRangeFrom" is 13 characters long, so the row number starts at position 14:
            ' "qtxtRangeFrom3" gives "3", and "qtxtRangeFrom11" gives "11".
            If MyFieldRangeTextbox.Name.ToString.Length = 14 Then
                controlName = "qtxtRangeTo" & Mid(MyFieldRangeTextbox.Name.ToString, 14, 1)
            Else
                controlName = "qtxtRangeTo" & Mid(MyFieldRangeTextbox.Name.ToString, 14, 2)
            End If
            If Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                'If range to is blank, set it to the same as the range/from
                If textbox.Text Is Nothing OrElse textbox.Text = "" Then
                    textbox.Text = MyFieldRangeTextbox.Text
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the RangeFrom handler: it pads this RangeTo box, then copies its value into the
    ''' row's RangeFrom box only when that box is empty, so a single entered bound becomes a
    ''' one-value range.
    ''' </summary>
    Private Sub qtxtRangeTo1_Validated(sender As Object, e As EventArgs) Handles qtxtRangeTo12.Validated, qtxtRangeTo11.Validated, qtxtRangeTo10.Validated, qtxtRangeTo6.Validated, qtxtRangeTo8.Validated, qtxtRangeTo7.Validated, qtxtRangeTo5.Validated, qtxtRangeTo4.Validated, qtxtRangeTo3.Validated, qtxtRangeTo2.Validated, qtxtRangeTo9.Validated, qtxtRangeTo1.Validated
        On Error Resume Next
        Dim MyFieldRangeTextbox As QSSSystem.GUI.Controls.QSSTextBox = CType(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If Not MyFieldRangeTextbox.Text Is Nothing AndAlso MyFieldRangeTextbox.Text.Trim <> "" Then
            If MyFieldRangeTextbox.Text.Length < MyFieldRangeTextbox.MaxLength Then
                MyFieldRangeTextbox.Text = MyFieldRangeTextbox.Text.PadLeft(MyFieldRangeTextbox.MaxLength, "0"c)
            End If

            Dim controlName As String = ""
            ' "qtxtRangeTo" is 11 characters long, so the row number starts at position 12:
            ' "qtxtRangeTo9" gives "9", and "qtxtRangeTo10" gives "10".
            If MyFieldRangeTextbox.Name.ToString.Length = 12 Then
                controlName = "qtxtRangeFrom" & Mid(MyFieldRangeTextbox.Name.ToString, 12, 1)
            Else
                controlName = "qtxtRangeFrom" & Mid(MyFieldRangeTextbox.Name.ToString, 12, 2)
            End If
            If Controls.ContainsKey(controlName) Then
                Dim textbox As QSSSystem.GUI.Controls.QSSTextBox = Controls(controlName)
                'If range from is blank, set it to the same as the range/to
                If textbox.Text Is Nothing OrElse textbox.Text = "" Then
                    textbox.Text = MyFieldRangeTextbox.Text
                End If
            End If

        End If
    End Sub
End Class
