' Startup code for the report distribution form. The Load handler reads the PRD010 security
' string: position 1 grants access, and positions 2 to 4 control the System ID, Programs and Rules
' tabs. It then builds the data tables and grid columns, removes the tabs the user may not see,
' and sets the toolbar icons and tooltips. Next it restores the saved position and size, selects
' the first permitted tab, and clears the dirty flag. SetupGridSettingsID repeats the System ID
' half of SetupGridSettings so that grid can be rebuilt alone.
Option Strict On
Option Explicit On

Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exposes the selected tab as its index in text form, for example "1" for the second page
    ''' still present. Tab pages removed at load shift the indexes of the pages after them. The
    ''' setter uses CInt, so non-numeric text throws, and an index outside the remaining pages is
    ''' rejected by the TabControl.
    ''' </summary>
    Public Property RecordTabSelected() As String
        Get
            Return tabctrlReports.SelectedIndex.ToString
        End Get
        Set(value As String)
            tabctrlReports.SelectedIndex = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' Runs once when the form loads. The security check must pass first. Tables and grids are
    ''' built before tabs are removed, and the tab selection is made last, so strCurrentTab and
    ''' _IsDirty describe the finished form.
    ''' </summary>
    Private Sub ucJH0010_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Example: "Y120" passes, because the first character is "Y" and "120" is not "000". "Y 0
        ' " fails, because " 0 " with blanks replaced becomes "000". The VB Or operator evaluates
        ' both sides.
        usersecPRD010 = _SecuritySettings("PRD010").ToString
        ' Access requires a "Y" in the first position, and at least one of positions 2 to 4 must
        ' be neither "0" nor a blank. Otherwise the form closes before any setup runs.
        If Mid(usersecPRD010, 1, 1).ToUpper <> "Y" Or Mid(usersecPRD010, 2, 3).ToUpper.Replace(" ", "0") = "000" Then
            MessageBox.Show("You are not authorized to use this program!", "Production Report Distribution", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Exit Sub matters because Close does not end this handler; without it, setup would
            ' continue on a form that is closing.
            Me.Close()
            Exit Sub
        End If

        Me.UcMFRuleSet1.ShiftButton()
        SetupDataTables()
        SetupGridSettings()
        Me.CheckButtonSecurity()
        ' The Selecting handler is detached while pages are removed, because removing the selected
        ' page can change the selection and would otherwise run tabctrlReports_Selecting during
        ' setup. It is reattached once the removals are done.
        RemoveHandler Me.tabctrlReports.Selecting, AddressOf Me.tabctrlReports_Selecting
        ' A "0" or a blank in positions 2, 3 or 4 removes that tab. Example: "Y102" keeps System
        ' ID and Rules and removes Programs.
        If Mid(usersecPRD010, 2, 1) = "0" Or Mid(usersecPRD010, 2, 1) = " " Then Me.tabctrlReports.TabPages.Remove(Me.tbSystemID)
        If Mid(usersecPRD010, 3, 1) = "0" Or Mid(usersecPRD010, 3, 1) = " " Then Me.tabctrlReports.TabPages.Remove(Me.tbPrograms)
        If Mid(usersecPRD010, 4, 1) = "0" Or Mid(usersecPRD010, 4, 1) = " " Then Me.tabctrlReports.TabPages.Remove(Me.tbRules)
        AddHandler Me.tabctrlReports.Selecting, AddressOf Me.tabctrlReports_Selecting
        LoadHardCodedDropDowns(False)
        Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        ' Each toolbar button gets a named icon converted to a bitmap, and a tooltip that shows
        ' its shortcut key.
        tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tlStrpBttnSave.ToolTipText = "Save [F9]"
        tlStrpBttnDelete.Image = TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap
        tlStrpBttnDelete.ToolTipText = "Delete"

        tlStrpBttnAdd.Image = TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap
        tlStrpBttnAdd.ToolTipText = "Add Row"
        tsbDeleteRow.ToolTipText = "Delete Row"
        tsbDeleteRow.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap

        tlStrpBttnGetRules.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap
        tlStrpBttnGetRules.ToolTipText = "Retrieve Data  [F2]"

        tlsbReport.Image = TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap
        tlsbReport.ToolTipText = "Create Report"

        tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"

        tsbSaveAndNext.ToolTipText = "Save and Next Rule Set [F10]"
        tsbSaveAndNext.Image = TELTANORGlobal.GetTELTANORIcon("icoFLOPPYGRID124").ToBitmap()

        tlStrpBttnCopyRules.Image = TELTANORGlobal.GetTELTANORIcon("icoCOPY124").ToBitmap()
        tlStrpBttnCopyRules.ToolTipText = "Retrieve Copy From Data  [Shift + F2]"
        tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        tsbGridoutput.Image = TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap

        ' The saved dimensions are applied after the toolbar is configured and before a tab is
        ' selected.
        LoadFormDimensions()
        ' Selects the first permitted tab, in the order System ID, Programs, Rules. The Rules
        ' branch needs no check of its own: the security test above guarantees that at least one
        ' of positions 2 to 4 is enabled. Example: "Y002" leads to Rules.
        If Mid(usersecPRD010, 2, 1) <> "0" And Mid(usersecPRD010, 2, 1) <> " " Then
            Me.tabctrlReports.SelectedTab = tbSystemID
        Else
            If Mid(usersecPRD010, 3, 1) <> "0" And Mid(usersecPRD010, 3, 1) <> " " Then

                ' The selection is cleared first, so assigning SelectedTab is a real change even
                ' when that page already sits at index 0 after the System ID tab was removed.
                Me.tabctrlReports.SelectedIndex = -1
                Me.tabctrlReports.SelectedTab = tbPrograms
            Else
                Me.tabctrlReports.SelectedIndex = -1
                Me.tabctrlReports.SelectedTab = tbRules
            End If
        End If
        ' Records the starting tab name and marks the form clean, so the setup steps above do not
        ' count as unsaved edits.
        Me.strCurrentTab = Me.tabctrlReports.SelectedTab.Name
        _IsDirty = False
    End Sub
    ''' <summary>
    ''' Restores the saved location. Any conversion failure places the form at (0,0). Width and
    ''' height are applied only when both convert and are positive; otherwise the current size
    ''' stays. ValidateFormSizing is called in every case, with the two fixed sizes.
    ''' </summary>
    Private Sub LoadFormDimensions()


        Try

            Dim intX = CInt(settingsPRD010FormX)
            Dim intY = CInt(settingsPRD010FormY)
            Dim pntLocation As New Point(intX, intY)
            Me.Location = pntLocation
        Catch ex As Exception
            Me.Location = New Point(0, 0)
        End Try

        Try
            Dim intWidth = CInt(settingsPRD010FormWidth)
            Dim intHeight = CInt(settingsPRD010FormHeight)

            ' Example: a saved width of 0 leaves both dimensions unchanged, even if the height is
            ' valid.
            If intWidth > 0 And intHeight > 0 Then
                Me.Width = intWidth
                Me.Height = intHeight

            End If
        Catch ex As Exception

        End Try

        CoreRoutines.ValidateFormSizing(Me, 987, 758)
    End Sub

    ''' <summary>
    ''' Defines the text columns of dtProgram and dtRules, and builds the district list used for the
    ''' District From and District To choices. It always returns an empty string. Columns.Add throws
    ''' DuplicateNameException if a name already exists, so a second call on the same tables fails.
    ''' </summary>
    Private Function SetupDataTables() As String
        With dtProgram
            .Columns.Add("Program", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            .Columns.Add("JCW Name", Type.GetType("System.String"))
            .Columns.Add("Auto Set", Type.GetType("System.String"))
            .Columns.Add("Record Changed", Type.GetType("System.String"))
            .Columns.Add("AuditID", Type.GetType("System.String"))
            .Columns.Add("AuditTime", Type.GetType("System.String"))
            .Columns.Add("AuditDate", Type.GetType("System.String"))
        End With
        With dtRules
            .Columns.Add("District From", Type.GetType("System.String"))
            .Columns.Add("District To", Type.GetType("System.String"))
            .Columns.Add("Output Format", Type.GetType("System.String"))
            .Columns.Add("Print Banner", Type.GetType("System.String"))
            .Columns.Add("Separate Districts", Type.GetType("System.String"))
            .Columns.Add("Duplex", Type.GetType("System.String"))
            .Columns.Add("Page 1", Type.GetType("System.String"))
            .Columns.Add("Copies", Type.GetType("System.String"))
            .Columns.Add("Priority", Type.GetType("System.String"))
            .Columns.Add("Device", Type.GetType("System.String"))
            .Columns.Add("File", Type.GetType("System.String"))
            .Columns.Add("User", Type.GetType("System.String"))
            .Columns.Add("Account", Type.GetType("System.String"))
            .Columns.Add("Group", Type.GetType("System.String"))
            .Columns.Add("Banner Name", Type.GetType("System.String"))
            .Columns.Add("Forms", Type.GetType("System.String"))
            .Columns.Add("Environment File", Type.GetType("System.String"))
            .Columns.Add("Record Exists", Type.GetType("System.String"))
            .Columns.Add("AuditID", Type.GetType("System.String"))
            .Columns.Add("AuditTime", Type.GetType("System.String"))
            .Columns.Add("AuditDate", Type.GetType("System.String"))
            .Columns.Add("Record Changed", Type.GetType("System.String"))

        End With
        With dtDistrictFrom
            .Columns.Add("District", Type.GetType("System.String"))
            .Columns.Add("Desc", Type.GetType("System.String"))
            ' The list starts with a zero-code row whose width depends on ServerDataType, "000"
            ' for QDBI and "00" otherwise, with a blank description.
            Dim MydRow As DataRow = .NewRow
            If _MySocketProxy.ServerDataType = "QDBI" Then
                MydRow.Item("District") = "000"
            Else
                MydRow.Item("District") = "00"
            End If
            MydRow.Item("Desc") = "  "
            .Rows.Add(MydRow)
            For Each kvpDistrict As Collections.Generic.KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Dim dist As Databases.PERPAY.DISTRICT = CType(kvpDistrict.Value, Databases.PERPAY.DISTRICT)
                ' This should stop the pseudo district from being in the list - which is flagged with a 0 district number
                If CInt(dist.No) <> 0 Then
                    MydRow = .NewRow
                    MydRow.Item("District") = CType(kvpDistrict.Value, Databases.PERPAY.DISTRICT).No
                    ' The description shown takes the form "number - name".
                    MydRow.Item("Desc") = (CType(kvpDistrict.Value, Databases.PERPAY.DISTRICT)).No & " - " & (CType(kvpDistrict.Value, Databases.PERPAY.DISTRICT)).Name
                    .Rows.Add(MydRow)
                End If
            Next
            ' The District column is a string, so the sort is textual; for example, "10" sorts
            ' before "9" when the codes differ in length. ToTable produces two separate sorted
            ' tables, so the From and To lists do not share rows.
            Dim myView As New DataView(Me.dtDistrictFrom)
            myView.Sort = "District ASC"
            Me.dtDistrictFrom = myView.ToTable()
            Me.dtDistrictTo = myView.ToTable()
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Builds the System ID and Programs grids with explicit columns; AutoGenerateColumns is off,
    ''' so only these columns appear. Widths come from saved settings through CInt, which throws on
    ''' non-numeric values because these lines are outside any Try. Hidden columns carry the flags
    ''' and audit fields used when rows are saved.
    ''' </summary>
    Private Function SetupGridSettings() As String

        With qgrdID
            .Columns.Clear()
            .AutoGenerateColumns = False

            Dim MyTextColumn1 As New DataGridViewTextBoxColumn()
            MyTextColumn1.MaxInputLength = 2
            .Columns.Add(MyTextColumn1)
            .Columns(0).Name = "System ID"
            .Columns(0).HeaderText = "System ID"
            .Columns(0).Width = CInt(settingsPRD010IDIDWidth)

            Dim MyTextColumn2 As New DataGridViewTextBoxColumn()
            MyTextColumn2.MaxInputLength = 30
            .Columns.Add(MyTextColumn2)
            .Columns(1).Name = "Name"
            .Columns(1).HeaderText = "Name"
            .Columns(1).Width = CInt(settingsPRD010IDDescWidth)

            ' The third column allows 8 characters under the header "Group", or 60 under the
            ' header "Directory" when ServerDataType is "QDBI". Its Name stays "Group" either way,
            ' so the binding below works on both servers.
            Dim MyTextColumn3 As New DataGridViewTextBoxColumn()
            MyTextColumn3.MaxInputLength = 8
            MyTextColumn3.HeaderText = "Group"
            If _MySocketProxy.ServerDataType = "QDBI" Then
                MyTextColumn3.MaxInputLength = 60
                MyTextColumn3.HeaderText = "Directory"
            End If
            .Columns.Add(MyTextColumn3)
            .Columns(2).Name = "Group"
            .Columns(2).Width = CInt(settingsPRD010IDGroupWidth)

            Dim MyTextColumn4 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn4)
            .Columns(3).Name = "Record Exists"
            .Columns(3).HeaderText = "Record Exists"
            .Columns(3).Visible = False

            Dim MyTextColumn5 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn5)
            .Columns(4).Name = "Record Changed"
            .Columns(4).HeaderText = "Record Changed"
            .Columns(4).Visible = False

            ' Any exception while binding dtID or setting the property names is ignored, and the
            ' load continues.
            Try
                .DataSource = dtID

                ' Columns That are read from the database
                .Columns.Item("System ID").DataPropertyName = "System ID"
                .Columns.Item("Name").DataPropertyName = "Name"
                .Columns.Item("Group").DataPropertyName = "Group"

                ' Columns Critical to the Update Process
                .Columns.Item("Record Exists").DataPropertyName = "Record Exists"
                .Columns.Item("Record Changed").DataPropertyName = "Record Changed"

            Catch ex As Exception

            End Try


            ' For rows already stored, where Record Exists is "Y", the System ID cell is locked so
            ' the key cannot be edited. A "2" in position 2 of the security string makes the whole
            ' row read-only. Example: "Y211" locks every existing row. The loop runs over whatever
            ' rows dtID holds at this moment.
            Dim intIndex As Integer
            For intIndex = 0 To .RowCount - 1
                Dim strRecordExists As String
                strRecordExists = qgrdID.GetCellValue(3, intIndex).ToString
                If strRecordExists = "Y" Then
                    .Item(0, intIndex).ReadOnly = True
                    If Mid(usersecPRD010, 2, 1) = "2" Then .Rows(intIndex).ReadOnly = True
                End If
            Next
        End With

        ' Setup Programs Table
        With qgrdPrograms
            .Columns.Clear()
            .AutoGenerateColumns = False

            Dim MyTextColumn1 As New DataGridViewTextBoxColumn()
            MyTextColumn1.MaxInputLength = 8
            .Columns.Add(MyTextColumn1)
            .Columns(0).Name = "Program"
            .Columns(0).HeaderText = "Program"
            .Columns(0).Width = CInt(settingsPRD010PRProgramWidth)

            Dim MyTextColumn2 As New DataGridViewTextBoxColumn()
            MyTextColumn2.MaxInputLength = 30
            .Columns.Add(MyTextColumn2)
            .Columns(1).Name = "Description"
            .Columns(1).HeaderText = "Description"
            .Columns(1).Width = CInt(settingsPRD010PRDescWidth)

            Dim MyTextColumn3 As New DataGridViewTextBoxColumn()
            MyTextColumn3.MaxInputLength = 16
            .Columns.Add(MyTextColumn3)
            .Columns(2).Name = "JCW Name"
            .Columns(2).HeaderText = "JCW Name"
            .Columns(2).Width = CInt(settingsPRD010PRJCWWidth)

            ' Auto Set is shown as a check box, although its value is bound from the table like
            ' the other columns.
            Dim MyTextColumn8 As New DataGridViewCheckBoxColumn()
            .Columns.Add(MyTextColumn8)
            .Columns(3).Name = "Auto Set"
            .Columns(3).HeaderText = "Auto Set"
            .Columns(3).Width = CInt(settingsPRD010PRAutoWidth)

            Dim MyTextColumn4 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn4)
            .Columns(4).Name = "Record Changed"
            .Columns(4).HeaderText = "Record Changed"
            .Columns(4).Visible = False

            Dim MyTextColumn5 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn5)
            .Columns(5).Name = "AuditID"
            .Columns(5).HeaderText = "AuditID"
            .Columns(5).Visible = False

            Dim MyTextColumn6 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn6)
            .Columns(6).Name = "AuditTime"
            .Columns(6).HeaderText = "AuditTime"
            .Columns(6).Visible = False

            Dim MyTextColumn7 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn7)
            .Columns(7).Name = "AuditDate"
            .Columns(7).HeaderText = "AuditDate"
            .Columns(7).Visible = False

            ' The grid is bound to dtProgramPT, and the hidden Record Changed and audit columns
            ' are mapped so they travel with each row.
            .DataSource = dtProgramPT

            .Columns.Item("Program").DataPropertyName = "Program"
            .Columns.Item("Description").DataPropertyName = "Description"
            .Columns.Item("JCW Name").DataPropertyName = "JCW Name"
            .Columns.Item("Auto Set").DataPropertyName = "Auto Set"
            .Columns.Item("Record Changed").DataPropertyName = "Record Changed"
            .Columns.Item("AuditID").DataPropertyName = "AuditID"
            .Columns.Item("AuditTime").DataPropertyName = "AuditTime"
            .Columns.Item("AuditDate").DataPropertyName = "AuditDate"

        End With


        Return ""
    End Function
    ''' <summary>
    ''' Rebuilds only the System ID grid, with the same columns, binding and row locking as the
    ''' first part of SetupGridSettings; it clears the columns first, so repeated calls do not
    ''' duplicate them. Here the header choice of "Directory" or "Group" is made after the column is
    ''' added. It always returns an empty string.
    ''' </summary>
    Private Function SetupGridSettingsID() As String
        With qgrdID
            .Columns.Clear()
            .AutoGenerateColumns = False

            Dim MyTextColumn1 As New DataGridViewTextBoxColumn()
            MyTextColumn1.MaxInputLength = 2
            .Columns.Add(MyTextColumn1)
            .Columns(0).Name = "System ID"
            .Columns(0).HeaderText = "System ID"
            .Columns(0).Width = CInt(settingsPRD010IDIDWidth)

            Dim MyTextColumn2 As New DataGridViewTextBoxColumn()
            MyTextColumn2.MaxInputLength = 30
            .Columns.Add(MyTextColumn2)
            .Columns(1).Name = "Name"
            .Columns(1).HeaderText = "Name"
            .Columns(1).Width = CInt(settingsPRD010IDDescWidth)

            Dim MyTextColumn3 As New DataGridViewTextBoxColumn()
            MyTextColumn3.MaxInputLength = 8

            If _MySocketProxy.ServerDataType = "QDBI" Then
                MyTextColumn3.MaxInputLength = 60
            End If

            .Columns.Add(MyTextColumn3)
            .Columns(2).Name = "Group"
            If _MySocketProxy.ServerDataType = "QDBI" Then
                .Columns(2).HeaderText = "Directory"
            Else
                .Columns(2).HeaderText = "Group"
            End If

            .Columns(2).Width = CInt(settingsPRD010IDGroupWidth)

            Dim MyTextColumn4 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn4)
            .Columns(3).Name = "Record Exists"
            .Columns(3).HeaderText = "Record Exists"
            .Columns(3).Visible = False

            Dim MyTextColumn5 As New DataGridViewTextBoxColumn()
            .Columns.Add(MyTextColumn5)
            .Columns(4).Name = "Record Changed"
            .Columns(4).HeaderText = "Record Changed"
            .Columns(4).Visible = False

            Try
                .DataSource = dtID

                ' Columns That are read from the database
                .Columns.Item("System ID").DataPropertyName = "System ID"
                .Columns.Item("Name").DataPropertyName = "Name"
                .Columns.Item("Group").DataPropertyName = "Group"

                ' Columns Critical to the Update Process
                .Columns.Item("Record Exists").DataPropertyName = "Record Exists"
                .Columns.Item("Record Changed").DataPropertyName = "Record Changed"

            Catch ex As Exception

            End Try


            Dim intIndex As Integer
            ' Locking is applied again after each rebuild, following the same rule: existing rows
            ' lose an editable System ID, and a "2" in position 2 makes the whole row read-only.
            For intIndex = 0 To .RowCount - 1
                Dim strRecordExists As String
                strRecordExists = qgrdID.GetCellValue(3, intIndex).ToString
                If strRecordExists = "Y" Then
                    .Item(0, intIndex).ReadOnly = True
                    If Mid(usersecPRD010, 2, 1) = "2" Then .Rows(intIndex).ReadOnly = True
                End If
            Next
        End With
        Return ""
    End Function

End Class
