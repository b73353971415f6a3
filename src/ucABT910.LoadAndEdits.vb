' Sets up a leave-group control whose two combo boxes list the user's own leave groups, read from
' the shared leave-code dictionary. On load it reads two security strings, builds the mode
' dropdown, makes every display box read-only, and then sets the mode and the date range from
' characters of those strings and the server data type. Choosing a current group fills its ten
' bucket-name boxes and its hours-or-days box. It also enables the new-group list and rebuilds it
' without the chosen code. LoadHardCodedDropdown must run before Load sets qcmbMode.SelectedValue,
' because that value only resolves against dtMode's Key column.
Imports TELTANORSystem
Imports TELTANORSystem.Databases


Partial Public Class ucABT910
    Inherits System.Windows.Forms.UserControl

    Private Sub ucABT910_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each security string is read one character at a time by position with Mid$, so its
        ' meaning depends on the character's position.
        usersecABTTFR = EntryPoint._SecuritySettings("ABTTFR").ToString
        usersecABT910 = EntryPoint._SecuritySettings("ABT910").ToString

        ' At least one item must already exist here or this throws. Index 0 is the prompt, and the
        ' change handler treats it as "nothing chosen" and only clears the boxes.
        qcmbBxCurrent.SelectedIndex = 0
        qcmbBxNew.SelectedIndex = 0

        PopulateLvGpCodes()
        LoadHardCodedDropdown()
        EditCurrent()
        EditNew()
        EditMap()
        EditAccrual()

        ' The new list stays locked until a real current group is picked, and the change handler
        ' is what enables it.
        qcmbBxNew.Enabled = False

        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then

            lblABTTFR.Visible = False

            If Mid$(usersecABT910, 1, 1) = "N" Then
                qcmbMode.Enabled = False
            End If

            ' The second character is tried as a mode key. Mid$ returns "" past the end of the
            ' string, so a one-character string also gets here. A key that is not "Y" or "N"
            ' leaves SelectedValue as Nothing, and the code then falls back to "N".
            If Mid$(usersecABT910, 2, 1) <> " " Then
                Try
                    qcmbMode.SelectedValue = Mid$(usersecABT910, 2, 1)
                    If qcmbMode.SelectedValue Is Nothing Then
                        qcmbMode.SelectedValue = "N"
                    End If
                Catch ex As Exception
                    qcmbMode.SelectedValue = "N"

                End Try

            End If
            ' With "1" the dates are end = server date and start = the following day, both locked.
            ' "2" gives the same dates but leaves them editable. Any other value puts both on the
            ' server date and locks them.
            Select Case Mid$(usersecABTTFR, 1, 1)
                Case "1"
                    qdateEnd.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateStart.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate).AddDays(1)
                    qdateEnd.Enabled = False
                    qdateStart.Enabled = False
                Case "2"
                    qdateEnd.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateStart.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate).AddDays(1)
                    qdateEnd.Enabled = True
                    qdateStart.Enabled = True
                Case Else
                    qdateEnd.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateStart.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateEnd.Enabled = False
                    qdateStart.Enabled = False
            End Select

        Else
            ' For other servers the mode is always "Report and Update" and the dates are locked to
            ' the server date. The label appears only when the first character is "1" or "2".
            qcmbMode.SelectedValue = "N"
            qcmbMode.Enabled = False
            Select Case Mid$(usersecABTTFR, 1, 1)
                Case "1", "2"
                    qdateEnd.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateStart.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateEnd.Enabled = False
                    qdateStart.Enabled = False
                    lblABTTFR.Visible = True
                Case Else
                    qdateEnd.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateStart.Value = getDateFromCCYYMMDDString(TELTANORNetBase.TELTANORClass.ServerDate)
                    qdateEnd.Enabled = False
                    qdateStart.Enabled = False
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Columns are added to dtMode unconditionally, so this expects dtMode to have none yet and is
    ''' called once, from Load.
    ''' </summary>
    Private Sub LoadHardCodedDropdown()
        With dtMode
            .Columns.Add("Key")
            .Columns.Add("Description")

            Dim dr As DataRow
            dr = .NewRow
            dr("Key") = "Y"
            dr("Description") = "Report Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "N"
            dr("Description") = "Report and Update"
            .Rows.Add(dr)

            qcmbMode.DataSource = dtMode
            qcmbMode.DisplayMember = "Description"
            qcmbMode.ValueMember = "Key"
            qcmbMode.SelectedValue = "N"

        End With
    End Sub

    ''' <summary>
    ''' Items are appended after the existing prompt as "code - name", and the change handler
    ''' recovers the code from the first two characters. For example, "AB - Annual" gives "AB", and
    ''' a one-letter code "A" gives "A " trimmed to "A".
    ''' </summary>
    Private Sub PopulateLvGpCodes()
        For Each o As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In EntryPoint._LvCodeDictionary
            ' Every dictionary value is cast to M_ABT_LV_GROUP, so a value of another type raises
            ' InvalidCastException.
            Dim LvgCode As String = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgCode
            Dim LvgDiNo As String = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgDiNo
            Dim LvgName As String = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgAbbrName
            If LvgDiNo = TELTANORNetBase.TELTANORClass.UserDiNo Then
                qcmbBxCurrent.Items.Add(LvgCode & " - " & LvgName)
                qcmbBxNew.Items.Add(LvgCode & " - " & LvgName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The bucket boxes are display-only. The change handler writes their text, and the user never
    ''' types into them.
    ''' </summary>
    Private Sub EditCurrent()
        qtxtBxC0.Editable = False
        qtxtBxC1.Editable = False
        qtxtBxC2.Editable = False
        qtxtBxC3.Editable = False
        qtxtBxC4.Editable = False
        qtxtBxC5.Editable = False
        qtxtBxC6.Editable = False
        qtxtBxC7.Editable = False
        qtxtBxC8.Editable = False
        qtxtBxC9.Editable = False
    End Sub

    Private Sub EditNew()
        qtxtBxN0.Editable = False
        qtxtBxN1.Editable = False
        qtxtBxN2.Editable = False
        qtxtBxN3.Editable = False
        qtxtBxN4.Editable = False
        qtxtBxN5.Editable = False
        qtxtBxN6.Editable = False
        qtxtBxN7.Editable = False
        qtxtBxN8.Editable = False
        qtxtBxN9.Editable = False
    End Sub

    Private Sub EditMap()
        qtxtBxMap0.Editable = False
        qtxtBxMap1.Editable = False
        qtxtBxMap2.Editable = False
        qtxtBxMap3.Editable = False
        qtxtBxMap4.Editable = False
        qtxtBxMap5.Editable = False
        qtxtBxMap6.Editable = False
        qtxtBxMap7.Editable = False
        qtxtBxMap8.Editable = False
        qtxtBxMap9.Editable = False
    End Sub

    Private Sub EditAccrual()
        qtxtBxHrDayC.Editable = False
        qtxtBxHrDayN.Editable = False
    End Sub


    Private Sub qcmbBxCurrent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbBxCurrent.SelectedIndexChanged

        Dim strSelectedCodeCurrent As String

        ' Index 0 (the prompt) and -1 (no selection) both clear the current boxes and leave the
        ' new list as it was.
        If qcmbBxCurrent.SelectedIndex = 0 Or qcmbBxCurrent.SelectedIndex = -1 Then
            CurrentGpClear()
            qtxtBxHrDayC.Clear()
            Exit Sub
        End If

        ' The bucket count is fixed at 10, which matches the ten boxes filled below.
        CurrentBucketSize = 10

        strSelectedCodeCurrent = qcmbBxCurrent.SelectedItem.ToString.Substring(0, 2).Trim


        CurrentGpClear()

        qcmbBxNew.Enabled = True

        ' The new list is rebuilt only while it has a selected item. Items.Clear drops that
        ' selection, so the prompt at index 0 is selected again after the rebuild.
        If Not qcmbBxNew.SelectedItem Is Nothing Then

            ' If the new list is showing the same code, it is reset to the prompt before the
            ' rebuild.
            If strSelectedCodeCurrent = qcmbBxNew.SelectedItem.ToString.Substring(0, 2).Trim Then
                qcmbBxNew.SelectedIndex = 0
            End If

            qcmbBxNew.Items.Clear()

            ' The new list is rebuilt from the current list's items, skipping the chosen code. The
            ' current prompt is copied too unless its first two characters match that code.
            For Each o As Object In qcmbBxCurrent.Items
                If o.ToString.Substring(0, 2).Trim <> strSelectedCodeCurrent Then
                    qcmbBxNew.Items.Add(o)
                End If
            Next
            qcmbBxNew.SelectedIndex = 0
        End If

        ' Both the code and the user's DiNo must match. If more than one entry matches, the last
        ' one visited in the loop wins.
        For Each o As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In EntryPoint._LvCodeDictionary
            Dim LvgCode As String = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgCode
            Dim LvgBcktName As String() = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgAbbrBcktName
            Dim LvgHrDys As String = CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgHrsDysFlag

            If LvgCode = strSelectedCodeCurrent Then
                If CType(o.Value, PERPAY.M_ABT_LV_GROUP).LvgDiNo = TELTANORNetBase.TELTANORClass.UserDiNo Then

                    ' A flag other than "H" or "D" leaves the unit box text unset, but
                    ' currentHrDay still records the flag.
                    If LvgHrDys = "H" Then
                        qtxtBxHrDayC.Text = "Hours"
                    ElseIf LvgHrDys = "D" Then
                        qtxtBxHrDayC.Text = "Days"
                    End If
                    currentHrDay = LvgHrDys
                    ' LvgBcktName needs at least ten entries or an IndexOutOfRangeException is
                    ' raised. Trim strips any padding from each name.
                    qtxtBxC0.Text = LvgBcktName(0).Trim
                    qtxtBxC1.Text = LvgBcktName(1).Trim
                    qtxtBxC2.Text = LvgBcktName(2).Trim
                    qtxtBxC3.Text = LvgBcktName(3).Trim
                    qtxtBxC4.Text = LvgBcktName(4).Trim
                    qtxtBxC5.Text = LvgBcktName(5).Trim
                    qtxtBxC6.Text = LvgBcktName(6).Trim
                    qtxtBxC7.Text = LvgBcktName(7).Trim
                    qtxtBxC8.Text = LvgBcktName(8).Trim
                    qtxtBxC9.Text = LvgBcktName(9).Trim
                End If
            End If
        Next

    End Sub
End Class
