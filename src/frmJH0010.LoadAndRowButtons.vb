' Sets up the job-format screen and handles loading a saved format and adding or removing its
' field rows. On load, the dropdowns are filled from fixed lookup tables and from
' _DistrictDictionary, then the field list box, the grid and the toolbar are prepared. The format
' and copy-from buttons open frmMasterFileSelect and give it a reference back to this form.
' ReadFormat and ClearField are public entry points; ReadFormat sets booLoadingFormat only while
' it reads. intCurrentRow is shared by add, remove and clear, and marks where the next added field
' goes.
Imports System
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmJH0010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoadSettings runs last, after every dropdown, the list box and the grid columns have been
    ''' set up.
    ''' </summary>
    Private Sub ucJH0010_Load(Sender As System.Object, E As EventArgs) Handles MyBase.Load

        'set up icons, buttons, menus, etc.
        qbttnCopyFrom.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap(), System.Drawing.Image)
        qbttnFormat.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap(), System.Drawing.Image)

        'hard coded dropdowns (not master file dropdowns)
        Call LoadHardCodedDropDowns()
        'Master file dropdowns
        Call LoadDistrictDropdown()

        '**sets up fields list box
        qlstBxFrom.DataSource = _FieldNameDataTable
        ' Both members are "Description", so SelectedValue gives the description text.
        ' qbttnAdd_Click reads the FldNum, Value, Type and FldName columns from the selected
        ' DataRowView rows instead.
        qlstBxFrom.DisplayMember = "Description"
        qlstBxFrom.ValueMember = "Description"

        ' ClearField repeats this call and LoadFormWidths, so a cleared grid matches a freshly
        ' loaded one.
        qgrdFields.SetUpColumns(10, 200)
        Call LoadFormWidths()

        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        tlStrpBttnSave.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnSave.ToolTipText = "Save [F9]"
        tlStrpBttnGetFormat.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnGetFormat.ToolTipText = "Retrieve Format  [F2]"
        tlStrpBttnRetrieve.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoPROCESS24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnRetrieve.ToolTipText = "Retrieve Copy From  [Shift + F2]"
        tlStrpBttnClear.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        tlStrpBttnPrtScreen.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        tlStrpBttnClose.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap(), System.Drawing.Image)
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"

        Call LoadSettings()

    End Sub

    ''' <summary>
    ''' Builds four two-row Key/Description tables. Three are bound here; _dtReactivate is filled
    ''' but not bound in this method, since qcmbInactive uses _dtDeactivate.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        'Sizes
        With _dtSize
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim MyRow As DataRow = .NewRow

            ' The key is the stored value and the description is the line width: SelectedValue "1"
            ' shows 80 and "2" shows 132.
            MyRow("Key") = "1"
            MyRow("Description") = "80"
            .Rows.Add(MyRow)
            MyRow = .NewRow

            MyRow("Key") = "2"
            MyRow("Description") = "132"
            .Rows.Add(MyRow)
        End With

        'register the ON CHANGE event 
        With qddSize
            .Clear()
            .DataSource = _dtSize
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try 'to 
                ' Any exception from selecting the first entry is swallowed, so it cannot stop the
                ' form from loading.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        'Regular/D&I
        With _dtType
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim MyRow As DataRow = .NewRow

            MyRow("Key") = "E"
            MyRow("Description") = "Employee"
            .Rows.Add(MyRow)
            MyRow = .NewRow

            MyRow("Key") = "P"
            MyRow("Description") = "Position"
            .Rows.Add(MyRow)
        End With

        'register the ON CHANGE event 
        With qcmbType
            .Clear()
            .DataSource = _dtType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try 'to 
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        With _dtDeactivate
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim MyRow As DataRow = .NewRow

            MyRow("Key") = "A"
            MyRow("Description") = "No"
            .Rows.Add(MyRow)
            MyRow = .NewRow

            MyRow("Key") = "I"
            MyRow("Description") = "Yes"
            .Rows.Add(MyRow)
        End With

        With _dtReactivate
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim MyRow As DataRow = .NewRow

            MyRow("Key") = "I"
            MyRow("Description") = "No"
            .Rows.Add(MyRow)
            MyRow = .NewRow

            MyRow("Key") = "A"
            MyRow("Description") = "Yes"
            .Rows.Add(MyRow)
        End With

        'register the ON CHANGE event 
        With qcmbInactive
            .Clear()
            .DataSource = _dtDeactivate
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try 'to 
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' The single-space first entry in each list serves as the blank choice.
        DateDivider.Items.AddRange(New Object() {" ", "/", "-", "B"})
        Justification.Items.AddRange(New Object() {" ", "Left", "Right", "Center"})

    End Sub

    ''' <summary>
    ''' Fills the district combo with a blank "   " entry followed by "No - Name" items. It also
    ''' picks up the user's own district name along the way, for use as a fallback.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim strDDLData As String = Nothing
        Dim strDIMasterfile As New System.Text.StringBuilder   'MONEY

        With qcmbDistrict
            .Items.Clear()
            strDDLData = "   "
            .Items.Add(strDDLData)

            For Each kvpItem As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _DistrictDictionary
                ' The name is captured before the filter below, so the user's district name is
                ' known even if that entry is skipped.
                Select Case CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No
                    Case TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
                        holdLDistrictName = (CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)).Name
                End Select

                ' An entry is skipped only when it is both not allowed and not the user's
                ' district, so the user's district is always listed if it is in the dictionary.
                If Not IsDistrictAllowed((CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)).No) And ((CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)).No) <> TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    Continue For
                End If
                strDDLData = CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No & " - " & ((CType(kvpItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)).Name)

                ' The Contains check stops two dictionary entries with the same number and name
                ' from showing twice.
                If Not (.Items.Contains(strDDLData)) Then
                    .Items.Add(strDDLData)
                End If
            Next

            'MONEY (this if-statement inserted for MoneyRoutines)
            If .Items.Count = 1 Then
                .Items.Add(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If

            ' Index 0 is the blank entry, which qbttnCopyFrom_Click treats as "use the user's
            ' district".
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub qbttnFormat_Click(Sender As System.Object, E As EventArgs) Handles qbttnFormat.Click
        ' The user's district is left-padded to three characters with zeros: "5" becomes "005".
        Dim frm As New frmMasterFileSelect("jh0010", "format", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c))
        frm._frmJH0010 = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The lookup key is the user's district, fixed to three characters with '0' fill, followed by
    ''' the upper-cased qtxtFormatID.Text.
    ''' </summary>
    Public Sub ReadFormat(holdformat As String)
        'booFieldNumChanaged True should be true only when adding from the form.
        booLoadingFormat = True

        GetFormat(_MySocketProxy, CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString().Trim(), 3, "0"c, False) & qtxtFormatID.Text.ToUpper)

        ' booRecordFound is read right after GetFormat. booLoadingFormat is reset before the early
        ' exit so later edits are not treated as part of a load.
        If booRecordFound = False Then
            Call DisplayMsg("No records found for the entered Format")
            booLoadingFormat = False
            Exit Sub
        End If

        ' _SaveDIFormat is set from the read result before BuildScreen uses it, and before
        ' GetFields runs with the same key.
        _SaveDIFormat = _ReadDIFormat
        Call BuildScreen(_SaveDIFormat)

        GetFields(_MySocketProxy, CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString().Trim(), 3, "0"c, False) & qtxtFormatID.Text.ToUpper)

        booFormatIDRead = True

        'save away the format id that was loaded
        strHoldFormatID = qtxtFormatID.Text

        'disable fields not allowed when a format is loaded
        qcmbDistrict.Enabled = False
        qtxtCopyFrom.Enabled = False
        tsmRetrieve.Enabled = False
        tlStrpBttnRetrieve.Enabled = False

        booLoadingFormat = False
    End Sub

    Private Sub qbttnCopyFrom_Click(Sender As System.Object, E As EventArgs) Handles qbttnCopyFrom.Click
        ' IIf evaluates both branches, so Substring(0, 3) runs even when the blank item is
        ' selected; the three-space blank keeps it in range. For example, "12 - North" gives "12
        ' ", which trims to "12" and pads to "012", while the blank item trims to "" and falls
        ' back to UserDiNo.
        Dim frm As New frmMasterFileSelect("jh0010", "format copy", IIf(qcmbDistrict.SelectedItem.ToString().Trim() <> "",
                                           qcmbDistrict.SelectedItem.ToString().Substring(0, 3).Trim().PadLeft(3, "0"c),
                                           TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)).ToString())
        frm._frmJH0010 = Me
        frm.Show()
    End Sub

    Private Sub tlStrpBttnClose_Click(Sender As Object, E As EventArgs) Handles tlStrpBttnClose.Click, CancelCloseF12ToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' intCurrentRow is set back to 0 so the next add starts scanning from the top of the rebuilt
    ''' grid.
    ''' </summary>
    Public Sub ClearField()
        qtxtFormatID.Text = ""
        booFormatIDRead = False
        qtxtCopyFrom.Text = ""
        qtxtDescription.Text = ""
        qcmbDistrict.SelectedIndex = 0
        qcmbInactive.SelectedIndex = 0
        qcmbType.SelectedIndex = 0
        qddSize.SelectedIndex = 0
        qgrdFields.Rows.Clear()
        qgrdFields.SetUpColumns(10, 200)
        Call LoadFormWidths()
        intCurrentRow = 0
    End Sub

    ''' <summary>
    ''' Places each selected list item in the next empty grid row at or after intCurrentRow, filling
    ''' column 0 with FldNum. Rows are never added here, so items beyond the grid's free rows are
    ''' not placed.
    ''' </summary>
    Private Sub qbttnAdd_Click(Sender As System.Object, E As EventArgs) Handles qbttnAdd.Click, mnuRowAdd.Click
        If qlstBxFrom.SelectedItems.Count = 0 Then
            frmReport.DisplayMsg("Please select items")
            Exit Sub
        End If


        For Each rowView As System.Data.DataRowView In qlstBxFrom.SelectedItems
            Dim dataRow As System.Data.DataRow = rowView.Row

            ' Once intCurrentRow reaches the grid's row count, the remaining selected items are
            ' dropped, and the line-length recalculation and flag reset at the end still run.
            If intCurrentRow = qgrdFields.RowCount() Then
                Exit For
            End If

            ' A row counts as occupied when column 0 has a value. Those rows are skipped so that
            ' earlier entries and rows kept after a removal are not overwritten.
            While intCurrentRow < qgrdFields.RowCount() AndAlso qgrdFields.Item(0, intCurrentRow).Value IsNot Nothing
                intCurrentRow = intCurrentRow + 1
            End While
            If intCurrentRow = qgrdFields.RowCount() Then
                Exit For
            End If

            qgrdFields.Item(0, intCurrentRow).Value = dataRow.Item("FldNum").ToString()
            ' The Value text is split between two columns: characters 1–20 go to column 1 and
            ' characters 21–22 to column 4. For a 22-character value, the last two characters land
            ' in column 4; Mid returns "" past the end of the text.
            qgrdFields.Item(1, intCurrentRow).Value = Mid(dataRow.Item("Value").ToString(), 1, 20)
            qgrdFields.Item(2, intCurrentRow).Value = ""

            'fill in the defaul line field
            qgrdFields.Item(3, intCurrentRow).Value = ""
            Try
                ' A default line is used only if it is two characters long, starts with H, G, F or
                ' D (in any case), and has a digit second. For example, "d3" is stored as "D3",
                ' while "X1" or "H" leave column 3 blank.
                If (Trim(qtxtDefaultLine.Text) <> "" And qtxtDefaultLine.TextLength = 2) AndAlso
                    (Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "H" Or
                    Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "G" Or
                    Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "F" Or
                    Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "D") AndAlso IsNumeric(Mid(qtxtDefaultLine.Text, 2, 1)) Then
                    qgrdFields.Item(3, intCurrentRow).Value = qtxtDefaultLine.Text.ToUpper()
                End If
            Catch ex As Exception
            End Try

            qgrdFields.Item(4, intCurrentRow).Value = Mid(dataRow.Item("Value").ToString(), 21, 2)
            qgrdFields.Item(5, intCurrentRow).Value = " "
            qgrdFields.Item(6, intCurrentRow).Value = " "

            ' Column 5 can be edited only for fields of Type "D"; for every other type it is
            ' locked with a blank.
            If dataRow.Item("Type").ToString() <> "D" Then
                qgrdFields.Item(5, intCurrentRow).ReadOnly = True
                qgrdFields.Item(5, intCurrentRow).Value = " "
            Else
                qgrdFields.Item(5, intCurrentRow).ReadOnly = False
            End If

            Select Case dataRow.Item("FldName").ToString()
                ' Literal and punctuation fields have column 6 locked and blanked; all other
                ' fields leave it editable.
                Case "LITERAL", "SPACE", "DOLLAR", "PERCENT", "COMMA", "ASTERISK", "LEFT-PAREN", "RIGHT-PAREN", "HYPHEN", "UNDERLINE", "EQUAL"
                    qgrdFields.Item(6, intCurrentRow).ReadOnly = True
                    qgrdFields.Item(6, intCurrentRow).Value = " "
                Case Else
                    qgrdFields.Item(6, intCurrentRow).ReadOnly = False
            End Select

            intCurrentRow = intCurrentRow + 1
        Next


        Try
            ' Line lengths are recalculated only when the default line passed the same check used
            ' for each row.
            If (Trim(qtxtDefaultLine.Text) <> "" And qtxtDefaultLine.TextLength = 2) AndAlso
                (Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "H" Or
                Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "G" Or
                Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "F" Or
                Mid(qtxtDefaultLine.Text, 1, 1).ToUpper() = "D") AndAlso IsNumeric(Mid(qtxtDefaultLine.Text, 2, 1)) Then
                Call ReCalculateLineLength()
            End If
        Catch ex As Exception
        End Try

        booFieldNumChanaged = False
    End Sub

    Private Sub qbttnRemove_Click(Sender As System.Object, E As EventArgs) Handles qbttnRemove.Click, mnuRowRemove.Click
        ' After the selected row is removed, a blank row is appended, so the grid keeps the same
        ' number of rows.
        qgrdFields.RemoveRow(qgrdFields.RowIndex)
        qgrdFields.AddRow()
        ' intCurrentRow moves back one and is clamped at 0. Because adding skips occupied rows, a
        ' position that is too early is still safe.
        intCurrentRow = intCurrentRow - 1
        If intCurrentRow < 0 Then
            intCurrentRow = 0
        End If

        Call ReCalculateLineLength()

    End Sub


End Class
