Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ' user security local variables

    ' storage datatable that mimics the database table

    ''' <summary>
    ''' Builds the 22 rule grid columns in a fixed order, 0 through 21. Later steps in this method
    ''' refer to columns by index, so inserting a column here shifts every index after it. Always
    ''' returns an empty string.
    ''' </summary>
    Private Function SetupRuleGrid() As String
        With qgrdRules
            .Columns.Clear()            ' clear the column information from the datagrid
            .AutoGenerateColumns = False
            'adding the comboboxes to datagridview

            ' creating combobox for column district from
            Dim NewDistrictFromColumn As New DataGridViewComboBoxColumn()
            ' Each value in the bound "District From" column has to exist among dtDistrictFrom's
            ' District values. Otherwise the grid raises a DataError when it shows the cell.
            NewDistrictFromColumn.DataSource = dtDistrictFrom   ' datatable the combobox gets information from
            NewDistrictFromColumn.DisplayMember = "Desc"        ' this is what the user sees
            NewDistrictFromColumn.ValueMember = "District"      ' this is the value behind the display information
            NewDistrictFromColumn.Name = "District From"        'declares the name of the column
            NewDistrictFromColumn.HeaderText = "District From"
            NewDistrictFromColumn.SortMode = DataGridViewColumnSortMode.Automatic
            NewDistrictFromColumn.Width = CType(settingsPRD010RSDIFromWidth, Integer)        ' setting the size of the column
            .Columns.Add(NewDistrictFromColumn)
            .Columns(0).Name = "District From"
            .Columns(0).HeaderText = "District From"
            .Columns(0).Width = CType(settingsPRD010RSDIFromWidth, Integer)       ' setting the width of the column

            ' creating combobox for district TO
            Dim NewDistrictToColumn As New DataGridViewComboBoxColumn()
            ' Same rule as District From, checked against dtDistrictTo.
            NewDistrictToColumn.DataSource = dtDistrictTo
            NewDistrictToColumn.DisplayMember = "Desc"
            NewDistrictToColumn.ValueMember = "District"
            NewDistrictToColumn.Name = "District To"
            NewDistrictToColumn.HeaderText = "District To"
            NewDistrictToColumn.Width = CType(settingsPRD010RSDIToWidth, Integer)            'setting the width of the column
            NewDistrictToColumn.SortMode = DataGridViewColumnSortMode.Automatic
            .Columns.Add(NewDistrictToColumn)
            .Columns(1).Name = "District To"
            .Columns(1).HeaderText = "District To"
            .Columns(1).Width = CType(settingsPRD010RSDIToWidth, Integer)        ' setting the width of the column

            ' format will become drop down boxes

            ' creating combobox for the format
            Dim NewFormatColumn As New DataGridViewComboBoxColumn()
            ' Only the keys L and P are stored in "Output Format". The descriptions are shown to
            ' the user.
            Dim formatTable As New DataTable
            With formatTable
                .Columns.Add("Key")
                .Columns.Add("Description")
                Dim tRow As DataRow

                tRow = .NewRow
                tRow("Key") = "L"
                tRow("Description") = "Lspool"
                .Rows.Add(tRow)

                tRow = .NewRow
                tRow("Key") = "P"
                tRow("Description") = "Printer"
                .Rows.Add(tRow)
            End With
            NewFormatColumn.DataSource = formatTable
            NewFormatColumn.DisplayMember = "Description"
            NewFormatColumn.ValueMember = "Key"
            NewFormatColumn.Name = "Output Format"
            NewFormatColumn.HeaderText = "Output Format"
            NewFormatColumn.Width = CType(settingsPRD010RSFormatWidth, Integer)
            .Columns.Add(NewFormatColumn)
            .Columns(2).Name = "Output Format"
            .Columns(2).HeaderText = "Output Format"
            .Columns(2).Width = CType(settingsPRD010RSFormatWidth, Integer)        'setting the width of the column

            'creating a checkbox column for print banner
            Dim BannerCheckBoxColumn As New DataGridViewCheckBoxColumn()
            .Columns.Add(BannerCheckBoxColumn)
            .Columns(3).Name = "Print Banner"
            .Columns(3).HeaderText = "Print Banner"
            .Columns(3).Width = CType(settingsPRD010RSBannerWidth, Integer)        ' setting the width of the column

            'creating a checkbox column for separate districts
            Dim SepCheckBoxColumn As New DataGridViewCheckBoxColumn()
            .Columns.Add(SepCheckBoxColumn)
            .Columns(4).Name = "Separate Districts"
            .Columns(4).HeaderText = "Separate Districts"
            .Columns(4).Width = CType(settingsPRD010RSSepWidth, Integer)        ' setting the width of the column

            'creating a checkbox column for duplex
            Dim DupCheckBoxColumn As New DataGridViewCheckBoxColumn()
            .Columns.Add(DupCheckBoxColumn)
            .Columns(5).Name = "Duplex"
            .Columns(5).HeaderText = "Duplex"
            .Columns(5).Width = CType(settingsPRD010RSDuplexWidth, Integer)        ' setting the width of the column

            ' creating a checkbox column for page 1
            Dim Pg1CheckBoxColumn As New DataGridViewCheckBoxColumn()
            .Columns.Add(Pg1CheckBoxColumn)
            .Columns(6).Name = "Page 1"
            .Columns(6).HeaderText = "Page 1"
            .Columns(6).Width = CType(settingsPRD010RSPage1Width, Integer)

            'adding the textboxes for the rest of the datagridview
            Dim CopiesTextboxColumn As New DataGridViewTextBoxColumn
            ' MaxInputLength limits only what is typed into the cell editor. Values already in
            ' dtRules are shown as they are.
            CopiesTextboxColumn.MaxInputLength = CType(2, Integer)
            .Columns.Add(CopiesTextboxColumn)
            .Columns(7).Name = "Copies"
            .Columns(7).HeaderText = "Copies"
            .Columns(7).Width = CType(settingsPRD010RSCopiesWidth, Integer)

            Dim PriorityTextboxColumn As New DataGridViewTextBoxColumn
            PriorityTextboxColumn.MaxInputLength = CType(2, Integer)
            .Columns.Add(PriorityTextboxColumn)
            .Columns(8).Name = "Priority"
            .Columns(8).HeaderText = "Priority"
            .Columns(8).Width = CType(settingsPRD010RSPriorityWidth, Integer)

            Dim DeviceTextboxColumn As New DataGridViewTextBoxColumn
            DeviceTextboxColumn.MaxInputLength = CType(8, Integer)
            .Columns.Add(DeviceTextboxColumn)
            .Columns(9).Name = "Device"
            .Columns(9).HeaderText = "Device"
            .Columns(9).Width = CType(settingsPRD010RSDeviceWidth, Integer)
            ' additional columns for QWK added (columns 10-14)
            Dim FileTextboxColumn As New DataGridViewTextBoxColumn
            FileTextboxColumn.MaxInputLength = CType(8, Integer)
            .Columns.Add(FileTextboxColumn)
            .Columns(10).Name = "File"
            .Columns(10).HeaderText = "File"
            .Columns(10).Width = CType(settingsPRD010RSFileWidth, Integer)

            Dim UserTextboxColumn As New DataGridViewTextBoxColumn
            ' In QDBI the User field accepts up to 32 characters. Everywhere else it accepts 8.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                UserTextboxColumn.MaxInputLength = 32 ' Extending to 32 characters for QDBI when adding QAUTHEN
            Else
                UserTextboxColumn.MaxInputLength = CType(8, Integer)
            End If
            .Columns.Add(UserTextboxColumn)
            .Columns(11).Name = "User"
            .Columns(11).HeaderText = "User"
            .Columns(11).Width = CType(settingsPRD010RSUserWidth, Integer)

            Dim AcctTextboxColumn As New DataGridViewTextBoxColumn
            AcctTextboxColumn.MaxInputLength = CType(8, Integer)
            .Columns.Add(AcctTextboxColumn)
            .Columns(12).Name = "Account"
            .Columns(12).HeaderText = "Account"
            .Columns(12).Width = CType(settingsPRD010RSAcctWidth, Integer)
            ' Hide fields not used for QDBI.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                .Columns(12).Visible = False
            End If

            Dim GroupTextboxColumn As New DataGridViewTextBoxColumn
            ' In QDBI a directory path may be up to 60 characters. Classic groups are limited to
            ' 8.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                GroupTextboxColumn.MaxInputLength = 60
            Else
                GroupTextboxColumn.MaxInputLength = CType(8, Integer)
            End If
            .Columns.Add(GroupTextboxColumn)
            ' Only the header changes. The column Name stays "Group", so binding and any lookup by
            ' "Group" work in both modes.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                .Columns(13).HeaderText = "Directory"
            Else
                .Columns(13).HeaderText = "Group"
            End If
            .Columns(13).Name = "Group"

            .Columns(13).Width = CType(settingsPRD010RSGroupWidth, Integer)

            Dim BannerNameTextboxColumn As New DataGridViewTextBoxColumn
            BannerNameTextboxColumn.MaxInputLength = CType(8, Integer)
            .Columns.Add(BannerNameTextboxColumn)
            .Columns(14).Name = "Banner Name"
            .Columns(14).HeaderText = "Banner Name"
            .Columns(14).Width = CType(settingsPRD010RSNameWidth, Integer)

            Dim FormTextboxColumn As New DataGridViewTextBoxColumn
            FormTextboxColumn.MaxInputLength = CType(30, Integer)
            .Columns.Add(FormTextboxColumn)
            .Columns(15).Name = "Forms"
            .Columns(15).HeaderText = "Forms"
            .Columns(15).Width = CType(settingsPRD010RSForm2Width, Integer)

            Dim EnvTextboxColumn As New DataGridViewTextBoxColumn
            EnvTextboxColumn.MaxInputLength = CType(30, Integer)
            .Columns.Add(EnvTextboxColumn)
            .Columns(16).Name = "Environment File"
            .Columns(16).HeaderText = "Environment File"
            .Columns(16).Width = CType(settingsPRD010RSEnvWidth, Integer)

            ' Hidden columns 17 to 21 are bound like the others, so each dtRules row keeps its
            ' existence, audit and change flags through edits.
            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(17).Name = "Record Exists"
            .Columns(17).HeaderText = "Record Exists"
            .Columns(17).Visible = False

            ' building this datagrid to store all the audit information
            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(18).Name = "AuditID"
            .Columns(18).HeaderText = "AuditID"
            .Columns(18).Visible = False

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(19).Name = "AuditTime"
            .Columns(19).HeaderText = "AuditTime"
            .Columns(19).Visible = False

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(20).Name = "AuditDate"
            .Columns(20).HeaderText = "AuditDate"
            .Columns(20).Visible = False

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(21).Name = "Record Changed"
            .Columns(21).HeaderText = "Record Changed"
            .Columns(21).Visible = False

            ' the source is the rules datatable
            .DataSource = dtRules
            .Columns("District From").DataPropertyName = "District From"
            .Columns("District To").DataPropertyName = "District To"
            .Columns("Output Format").DataPropertyName = "Output Format"
            .Columns("Print Banner").DataPropertyName = "Print Banner"
            .Columns("Separate Districts").DataPropertyName = "Separate Districts"
            .Columns("Duplex").DataPropertyName = "Duplex"
            .Columns("Page 1").DataPropertyName = "Page 1"
            .Columns("Copies").DataPropertyName = "Copies"
            .Columns("Priority").DataPropertyName = "Priority"
            .Columns("Device").DataPropertyName = "Device"
            .Columns("File").DataPropertyName = "File"
            .Columns("User").DataPropertyName = "User"
            .Columns("Account").DataPropertyName = "Account"
            .Columns("Group").DataPropertyName = "Group"
            .Columns("Banner Name").DataPropertyName = "Banner Name"
            .Columns("Forms").DataPropertyName = "Forms"
            .Columns("Environment File").DataPropertyName = "Environment File"
            .Columns("Record Exists").DataPropertyName = "Record Exists"
            .Columns("AuditID").DataPropertyName = "AuditID"
            .Columns("AuditTime").DataPropertyName = "AuditTime"
            .Columns("AuditDate").DataPropertyName = "AuditDate"
            .Columns("Record Changed").DataPropertyName = "Record Changed"
        End With
        Return ""
    End Function

    Private Sub LoadHardCodedDropDowns(Optional ByVal booUpdateSysID As Boolean = False)
        ' load the combo box on this form which will be the same for all screens

        ' we are starting it in position 3 (instead of 1) because we want to eliminate TELTANOR4 as an available field
        If Not Mid(usersecPRD010, 3, 1) = "0" And Not Mid(usersecPRD010, 3, 1) = " " And Not booUpdateSysID Then
            ' Create a copy of the table to be used for the commbo box so it will be not be altered by filtering in the combo
            dtIDCombo = dtID.Copy

            ' defining the settings of the combobox on SystemID tab
            With qcmbSystemID
                ' Clearing the DataSource first lets the combo rebind cleanly when this runs
                ' again.
                .DataSource = Nothing       ' clearing
                .DataSource = dtIDCombo     ' what itGets DATA from
                .DisplayMember = "Dropdown Desc"   ' what the user sees
                .ValueMember = "System ID"  ' what SQL needs

                ' This solves a problem if the drop down data is not present
                Try
                    ' On an empty table this throws, and the exception is swallowed, so the combo
                    ' stays with no selection.
                    .SelectedIndex = 0          ' puts the focus on the first item
                Catch ex As Exception

                End Try
            End With
        End If

        ' we are starting it in position 4 in case the above table is advanced to user type 1 ability, and it
        ' would then screw up the drop down table for the report system ID
        If Not Mid(usersecPRD010, 4, 1) = "0" And Not Mid(usersecPRD010, 4, 1) = " " Then
            ' Create a copy of the table to be used for the commbo box so it will be not be altered by filtering in the combo
            dtIDCombo2 = dtID.Copy

            ' defining the settings of the combobox on report system tab
            With qcmbSystemIDRS
                .DataSource = Nothing      ' clearing
                .DataSource = dtIDCombo2   ' what it gets DATA from
                .DisplayMember = "Dropdown Desc"  ' what the user sees
                .ValueMember = "System ID"  ' what SQL needs

                ' This solves a problem if the drop down data is not present
                Try
                    .SelectedIndex = 0          ' puts the focus on the first item
                Catch ex As Exception

                End Try
            End With

            ' A separate copy, so filtering this combo cannot affect the other System ID combos.
            dtIDComboCopy = dtID.Copy

            ' dropdown that displays IDs and whether or not they are TELTANOR4 on the "Threshold Rules" tab
            With qcmbSystemIDRSCopy
                .DataSource = Nothing      ' clearing
                .DataSource = dtIDComboCopy   ' what it gets DATA from
                .DisplayMember = "Dropdown Desc"  ' what the user sees
                .ValueMember = "System ID"  ' what SQL needs

                ' This solves a problem if the drop down data is not present
                Try
                    .SelectedIndex = 0          ' puts the focus on the first item
                Catch ex As Exception

                End Try
            End With

            ' Any failure here, such as dtProgram being Nothing or lacking a Program column, is
            ' swallowed and leaves qcmbProgram as it was.
            Try
                dtProgramRS = dtProgram.Clone
                Dim dv1 As New DataView(dtProgram)
                dv1.Sort = "Program"
                ' ToTable returns a new table in sort order, so the combo lists programs
                ' alphabetically and filtering it does not touch dtProgram.
                dtProgramRS = dv1.ToTable
                With qcmbProgram
                    .DataSource = Nothing
                    .DataSource = dtProgramRS
                    .DisplayMember = "Program"
                    .ValueMember = "Program"
                    Try
                        .SelectedIndex = 0
                    Catch ex As Exception

                    End Try
                End With
            Catch ex As Exception

            End Try

            dtProgramRSCopy = dtProgram.Clone
            Dim dv2 As New DataView(dtProgram)
            dv2.Sort = "Program"
            dtProgramRSCopy = dv2.ToTable
            With qcmbProgramCopy
                .DataSource = Nothing
                .DataSource = dtProgramRSCopy
                .DisplayMember = "Program"
                .ValueMember = "Program"
                Try
                    .SelectedIndex = 0
                Catch ex As Exception

                End Try
            End With

        End If
    End Sub

    ''' <summary>
    ''' Cancel keeps the form open, and No closes without saving. Yes saves only the tab currently
    ''' selected, so edits on other tabs are not saved.
    ''' </summary>
    Private Sub tlStrpBttnClose_Click(sender As Object, e As System.EventArgs) Handles CancelCloseF12ToolStripMenuItem.Click, tlStrpBttnClose.Click
        If _IsDirty Then
            Dim strMessage As String ' Variable to store the unsaved changes message
            strMessage = "You have unsaved changes in this form. Do you want to save them before closing?" ' Stores the message
            Dim Result As DialogResult = MessageBox.Show(strMessage, "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If Result = Windows.Forms.DialogResult.Cancel Then
                Exit Sub ' Close does not happen until you hit yes or no
            ElseIf Result = Windows.Forms.DialogResult.Yes Then
                ' Matched by tab page Name. A tab not listed here falls through, and the form
                ' closes without saving.
                Select Case tabctrlReports.SelectedTab.Name
                    Case "tbSystemID"
                        UpdateID(_MySocketProxy)
                        ' message displays successful update of IDs (similar to below)
                        DisplayMsg("Record update complete")
                    Case "tbPrograms"
                        qgrdPrograms.EndEdit()  ' Stops current cell from being edited
                        If Not ValidatePrograms() Then
                            ' Do not close if validation failed
                            Exit Sub
                        Else
                            ' The edited cell must be commited to the datatable
                            UpdatePrograms()
                            ' Record has changed message
                            DisplayMsg("Record update complete")
                        End If
                    Case "tbRules"
                        ' ID datagrid interface with many options similar to "Report History Retention"
                        qgrdRules.EndEdit()  ' Stops current cell from being edited
                        ' A failed validation returns before Me.Close, so the form stays open with
                        ' the edits intact.
                        If Not ValidateRules() Then
                            ' Do not close if validation failed
                            Exit Sub
                        Else
                            ' The edited cell must be commited to the datatable
                            UpdateRules()
                            ' Record has changed message
                            DisplayMsg("Record update complete")
                        End If
                End Select
            End If
        End If
        ' close the screen
        Me.Close()
    End Sub

    Private Function ValidateID() As Boolean
        'Read the datagrid and make sure the data is acceptable.
        'Validate that the ID was entered if name is not blank.
        qgrdID.EndEdit()
        'Stops current cell from being edited.
        dtID.AcceptChanges()
        Dim dvChk As New DataView(dtID)
        Dim dtChk As New DataTable("dvTest")
        ' The distinct result below depends only on System ID. The sort affects only the order of
        ' its rows.
        dvChk.Sort = "System ID, Name, Group, Record Exists, Record Changed asc"
        dtChk = dvChk.ToTable(True, {"System ID"})
        dtChk.AcceptChanges()

        ' ToTable(True, ...) keeps one row per distinct System ID, so any count difference means a
        ' repeated ID. Two rows with a blank System ID also count as duplicates.
        If dtChk.Rows.Count <> dtID.Rows.Count Then
            DisplayMsg("Duplicate IDs are not allowed")
            ValidateID = False
            Exit Function
        End If
        'Validate all rows for mandatory fields: ID, Name, and Group
        'Verify the Group data.
        _GroupEditFailedWarning = False

        ' Rows with a blank System ID skip the Name and Group checks.
        For Each dtRowChk As DataRow In dtID.Rows
            If dtRowChk("System ID").ToString.Trim <> "" Then
                If dtRowChk("Name").ToString.Trim = "" Then
                    DisplayMsg("Name is required when System ID is entered.")
                    ValidateID = False
                    Exit Function
                End If
                If dtRowChk("Group").ToString.Trim = "" Then
                    ' In QDBI, groups are directories and we need to make sure we don't
                    ' assume we can add directories like we do for groups in classic teltanor, so we
                    ' have a separate message for QDBI.
                    If _MySocketProxy.ServerDataType = "QDBI" Then
                        DisplayMsg("Directory is required when System ID is entered.")
                    Else
                        DisplayMsg("Group is required when System ID is entered.")
                    End If
                    ValidateID = False
                    Exit Function
                End If
            End If
        Next

        ' A True return is treated as a failed group, named in _GroupFailed. It blocks the save
        ' outright, unlike the warning branch below.
        If VerifyGroup(_MySocketProxy) Then
            If _MySocketProxy.ServerDataType = "QDBI" Then
                DisplayMsg("The Directory: " & _GroupFailed.Trim & " is invalid.")
            Else
                DisplayMsg("The Group: " & _GroupFailed & " is invalid.")
            End If
            ValidateID = False
            Exit Function
        ElseIf _GroupEditFailedWarning And Not _GroupWarningGiven Then
            _GroupWarningGiven = True
            If _MySocketProxy.ServerDataType = "QDBI" Then
                ' Limiting the number of directories we list in warning to 5.
                ' Maybe we can work out a way to list more but that is a longer term solution.
                Dim intWarningLimit As Integer
                ' _GroupWarning holds directory names in fixed 60-character slots. For example,
                ' 180 characters gives 3 names, and the loop below reads the slots starting at 61
                ' and 121. CInt rounds to even, so 150 characters (2.5 slots) gives 2.
                intWarningLimit = CInt(_GroupWarning.Length / 60)
                If intWarningLimit > 5 Then
                    intWarningLimit = 5
                End If
                Dim strWarnings As String = ""
                strWarnings = Mid(_GroupWarning, 1, 60).Trim
                For intIndex As Integer = 1 To intWarningLimit - 1
                    strWarnings = strWarnings & ", " & Mid(_GroupWarning, intIndex * 60 + 1, 60).Trim
                Next
                DisplayMsg("Warning: The Directory: " & strWarnings & " does not exist.  Hit Save again to update records.")
                ValidateID = False
                Exit Function
            Else
                ' Limiting the number of group names we list in warning to 5.
                ' Maybe we can work out a way to list more but that is a longer term solution.
                Dim intWarningLimit As Integer
                ' In classic mode each group name takes an 8-character slot. For example, 24
                ' characters gives 3 names, while 56 characters gives 7, which is capped at 5, so
                ' only the first 40 characters are listed.
                intWarningLimit = CInt(_GroupWarning.Length / 8)
                If intWarningLimit > 5 Then
                    intWarningLimit = 5
                End If
                Dim strWarnings As String = ""
                strWarnings = Mid(_GroupWarning, 1, 8)
                For intIndex As Integer = 1 To intWarningLimit - 1
                    strWarnings = strWarnings & ", " & Mid(_GroupWarning, intIndex * 8 + 1, 8)
                Next
                DisplayMsg("Warning: The Group(s): " & strWarnings & " does not exist.  Hit Save again to update records.")
                ValidateID = False
                Exit Function
            End If
        End If
        ValidateID = True
    End Function
End Class
