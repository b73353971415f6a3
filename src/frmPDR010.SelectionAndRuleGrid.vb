' Drives the System ID, Program and Rule Set selectors and the two editing grids on this form's
' Programs and Rules tabs. Every rule lookup filters the in-memory _dtMFRuleSet table with a key
' built by joining selector values. IDProgramKey is the system ID followed by the program, and
' RecordKey adds the rule set after those. The selection handlers keep strCurrentID,
' strCurrentIDRS, strCurrentProgramRS and strCurrentRuleSetRS as the last accepted values. When
' _IsDirty is set they ask whether to save, then either restore the previous selection or validate
' and save before loading new data. Grid edits set _IsDirty, and Get Rules, Enter in the rule set
' control and Copy Rules fill dtRules and rebuild the rule grid.
Option Strict On

Imports System.Windows.Forms
Imports System.Data
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Security
Imports TELTANORNetDatabases.Server

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' System ID selector for the Programs tab, ignored on every other tab. If there are unsaved
    ''' program edits, Cancel reverts the selection, and Yes saves only when ValidatePrograms
    ''' passes. The programs of the new ID are then loaded into dtProgramPT and the grid settings
    ''' are rebuilt.
    ''' </summary>
    Private Sub qcmbSystemID_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbSystemID.SelectedValueChanged

        If tabctrlReports.SelectedTab.Name = "tbPrograms" Then
            If _IsDirty Then
                Dim intResult As DialogResult = MessageBox.Show( _
                "You have unsaved changes in this form. Do you want to save them before closing?", _
                "Save Dialog", _
                MessageBoxButtons.YesNoCancel, _
                MessageBoxIcon.Question)

                If intResult = DialogResult.Cancel Then
                    ' The handler is detached while the old value is put back, so the reset does
                    ' not re-enter this method and raise the prompt a second time.
                    RemoveHandler qcmbSystemID.SelectedValueChanged, AddressOf qcmbSystemID_SelectedValueChanged
                    qcmbSystemID.SelectedValue = strCurrentID
                    AddHandler qcmbSystemID.SelectedValueChanged, AddressOf qcmbSystemID_SelectedValueChanged
                    Exit Sub
                End If
                If intResult = DialogResult.Yes Then
                    If ValidatePrograms() = False Then
                        RemoveHandler qcmbSystemID.SelectedValueChanged, AddressOf qcmbSystemID_SelectedValueChanged
                        qcmbSystemID.SelectedValue = strCurrentID
                        AddHandler qcmbSystemID.SelectedValueChanged, AddressOf qcmbSystemID_SelectedValueChanged
                        Exit Sub
                    Else
                        UpdatePrograms()
                    End If
                End If
            End If

            ' strCurrentID is the value that Cancel or a failed validation restores on the next
            ' change, so it is updated only once the change has been accepted.
            strCurrentID = qcmbSystemID.SelectedValue.ToString
            _IsDirty = False

            GetProgramsID(_MySocketProxy, qcmbSystemID.SelectedValue.ToString)

            ' dtProgram is read right after GetProgramsID runs for the new ID, and the Programs
            ' grid gets its own copy so later reloads of dtProgram for other selectors leave it
            ' unchanged.
            dtProgramPT = dtProgram.Copy()
            SetupGridSettings()
        End If

    End Sub

    ''' <summary>
    ''' Get Rules acts only on the Rules tab. It loads the rules for the current system, program and
    ''' rule set, marks the record as read, and then calls CheckButtonSecurity with that flag set.
    ''' </summary>
    Private Sub tlStrpBttnGetRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnGetRules.Click, tsmGetRules.Click

        Select Case tabctrlReports.SelectedTab.Name
            Case "tbRules"

                GetRules()
                booRecordRead = True
                CheckButtonSecurity()
                DisplayMsg("")

        End Select
    End Sub


    ''' <summary>
    ''' Copy Rules replaces the contents of dtRules, the rule grid's table, with the rules of the
    ''' system, program and rule set chosen in the copy selectors. RecordKey is the three values
    ''' joined with no separator, so ID "A1", program "PAY" and rule set "R2" give RecordKey =
    ''' 'A1PAYR2'.
    ''' </summary>
    Private Sub tlStrpBttnCopyRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnCopyRules.Click, tsmCopyRules.Click

        Select Case tabctrlReports.SelectedTab.Name

            Case "tbRules"

                ' Cleared first, so if a copy selector has no value and building the filter
                ' throws, dtRules is left with no rows.
                dtRules.Rows.Clear()
                Dim dtrTest As DataRow
                Try
                    Dim strRules As String = "RecordKey = '" & qcmbSystemIDRSCopy.SelectedValue.ToString & qcmbProgramCopy.SelectedValue.ToString & qcmbRuleSet.SelectedValue.ToString & "'"
                    Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)

                    ' Clone copies only the column schema, and ImportRow then copies each matched
                    ' row with its values into the new table, leaving _dtMFRuleSet itself
                    ' untouched.
                    dtRules = _dtMFRuleSet.Clone()
                    For Each dtrTest In dtr
                        dtRules.ImportRow(CType(dtrTest, DataRow))
                    Next

                    SetupRuleGrid()
                Catch ex As Exception
                End Try


        End Select
    End Sub


    ''' <summary>
    ''' System ID selector for the Rules tab. Off that tab it only refreshes _dtMFRuleSetDisplay and
    ''' returns, with no save prompt. On the Rules tab it runs the save prompt and loads the ID's
    ''' programs, sorted, into qcmbProgram. It then rebuilds the rule set list and warns when rules
    ''' already exist for the current key.
    ''' </summary>
    Private Sub qcmbSystemIDRS_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbSystemIDRS.SelectedValueChanged

        DisplayMsg("")
        Dim strRules As String

        If tabctrlReports.SelectedTab.Name <> "tbRules" Then
            'Populate the dataview for the grid under the View tab
            If _dtMFRuleSet.Rows.Count > 0 Then
                ' Both selectors must hold a value because the filter joins them, and an empty
                ' _dtMFRuleSet skips the work altogether.
                If qcmbSystemIDRS.SelectedValue IsNot Nothing Then
                    If qcmbProgram.SelectedValue IsNot Nothing Then
                        Try
                            _dtMFRuleSetDisplay.Rows.Clear()

                            strRules = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & "'"
                            Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)          'The _dtMFRuleSet dataset will be loaded in the process method of the form.  It should never change.
                            Dim dtrTest As DataRow

                            ' _dtMFRuleSetDisplay is rebuilt from a schema clone that holds only
                            ' the rows whose IDProgramKey matches.
                            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone()
                            For Each dtrTest In dtr
                                _dtMFRuleSetDisplay.ImportRow(CType(dtrTest, DataRow))
                            Next

                            Try
                                Dim dvEmployee2 As New DataView(_dtMFRuleSetDisplay)

                                dvEmployee2.Sort = "Rule Set asc"
                                ' ToTable(True, "Rule Set") keeps only the distinct Rule Set
                                ' values in sort order. For example, matching rows with rule sets
                                ' B, A and B become a one-column table holding A and B.
                                _dtMFRuleSetDisplay = dvEmployee2.ToTable(True, "Rule Set")
                                _dtMFRuleSetDisplay.AcceptChanges()

                            Catch ex As Exception

                            End Try
                        Catch ex As Exception

                        End Try
                    End If
                End If
            End If
            Exit Sub

        End If
        If _IsDirty Then
            Dim intResult As DialogResult = MessageBox.Show( _
            "You have unsaved changes in this form. Do you want to save them before closing?", _
            "Save Dialog", _
            MessageBoxButtons.YesNoCancel, _
            MessageBoxIcon.Question)

            If intResult = DialogResult.Cancel Then
                RemoveHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                qcmbSystemIDRS.SelectedValue = strCurrentIDRS
                AddHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                Exit Sub
            End If
            If intResult = DialogResult.Yes Then
                If ValidateRules() = False Then
                    RemoveHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                    qcmbSystemIDRS.SelectedValue = strCurrentIDRS
                    AddHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                    Exit Sub
                Else
                    ' Here a failed UpdateRules also restores the previous ID and stops, so the
                    ' new ID is loaded only after a successful save.
                    If UpdateRules() = False Then
                        RemoveHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                        qcmbSystemIDRS.SelectedValue = strCurrentIDRS
                        AddHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' With no ID selected, the edit and record flags are reset and nothing is loaded.
        If qcmbSystemIDRS.SelectedValue Is Nothing Then
            _IsDirty = False
            booRecordRead = False
            booRecordExists = False
            Exit Sub
        End If

        strCurrentIDRS = qcmbSystemIDRS.SelectedValue.ToString
        _IsDirty = False
        GetProgramsID(_MySocketProxy, strCurrentIDRS)

        ' The copy is replaced straight away by a DataView sort of dtProgram, so dtProgramRS ends
        ' up as a snapshot ordered by Program. qcmbProgram and Save and Next both walk it in that
        ' order.
        dtProgramRS = dtProgram.Copy
        Dim dvEmployee As New DataView(dtProgram)
        dvEmployee.Sort = "Program"
        dtProgramRS = dvEmployee.ToTable

        booRecordRead = False
        booRecordExists = False

        ' An ID with no programs leaves nothing to attach rules to. The program combo, rule grid
        ' and rule set control are therefore emptied and disabled. The message and the disabled
        ' buttons apply only on the Rules tab.
        If dtProgramRS.Rows.Count = 0 Then
            If tabctrlReports.SelectedTab.Name = "tbRules" Then
                DisplayMsg("This System ID has no programs entered.  Programs must be associated with an ID before Rule Sets may be added.")
                DisableEnableRuleButtons(False)
            End If
            qcmbProgram.Enabled = False
            qcmbProgram.DataSource = Nothing
            dtProgramRS.Rows.Clear()
            qgrdRules.Enabled = False
            dtRules.Rows.Clear()
            SetupRuleGrid()
            UcMFRuleSet1.ClearField()
            UcMFRuleSet1.Enabled = False
            Exit Sub
        End If
        CheckButtonSecurity()
        DisplayMsg("")

        qcmbProgram.Enabled = True
        qgrdRules.Enabled = True
        UcMFRuleSet1.Enabled = True

        ' Program is used as both the display text and the value, so qcmbProgram.SelectedValue is
        ' the program name that goes into the filter keys.
        With qcmbProgram
            .DataSource = dtProgramRS
            .DisplayMember = "Program"
            .ValueMember = "Program"
        End With

        'Populate the dataview for the grid under the General tab
        Try
            _dtMFRuleSetDisplay.Rows.Clear()

            ' Just after binding, qcmbProgram.SelectedValue is the first program in the sorted
            ' list, so the rule sets gathered here belong to that program.
            strRules = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & "'"
            Dim dtrGeneral() As DataRow = _dtMFRuleSet.Select(strRules)
            Dim dtrTest As DataRow

            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone()
            For Each dtrTest In dtrGeneral
                _dtMFRuleSetDisplay.ImportRow(CType(dtrTest, DataRow))
            Next

            Try
                Dim dvEmployee2 As New DataView(_dtMFRuleSetDisplay)

                dvEmployee2.Sort = "Rule Set asc"
                _dtMFRuleSetDisplay = dvEmployee2.ToTable(True, "Rule Set")
                _dtMFRuleSetDisplay.AcceptChanges()

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

        ' When DoesRuleExist reports true, the user is pointed to Retrieve Data, and the rule grid
        ' is left as it is.
        If DoesRuleExist() Then
            DisplayMsg("Record exists.  Please use Retrieve Data to load the record.")
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Selector for the copy-source System ID. It fills qcmbProgramCopy with the ID's programs in
    ''' sorted order and fills qcmbRuleSet with the distinct rule sets of the first program. With no
    ''' ID or no programs, both lists are unbound and their tables emptied.
    ''' </summary>
    Private Sub qcmbSystemIDRSCopy_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbSystemIDRSCopy.SelectedValueChanged

        If qcmbSystemIDRSCopy.SelectedValue Is Nothing Then
            qcmbProgramCopy.DataSource = Nothing
            dtProgramRSCopy.Rows.Clear()
            qcmbRuleSet.DataSource = Nothing
            dtRuleSetComboCopy.Rows.Clear()
            Exit Sub
        End If
        ' dtProgram is copied right after this call, so dtProgramRSCopy reflects the copy-source
        ' ID while dtProgramRS keeps the Rules-tab ID.
        GetProgramsID(_MySocketProxy, qcmbSystemIDRSCopy.SelectedValue.ToString)

        dtProgramRSCopy = dtProgram.Copy
        Dim dvEmployee As New DataView(dtProgramRSCopy)
        dvEmployee.Sort = "Program"
        dtProgramRSCopy = dvEmployee.ToTable


        If dtProgramRSCopy.Rows.Count = 0 Then
            qcmbProgramCopy.DataSource = Nothing
            dtProgramRSCopy.Rows.Clear()
            qcmbRuleSet.DataSource = Nothing
            dtRuleSetComboCopy.Rows.Clear()
            Exit Sub
        End If

        With qcmbProgramCopy
            .DataSource = dtProgramRSCopy
            .DisplayMember = "Program"
            .ValueMember = "Program"
        End With

        'Get the ruleset values for this program
        Try
            Dim strRules As String = "IDProgramKey = '" & qcmbSystemIDRSCopy.SelectedValue.ToString & qcmbProgramCopy.SelectedValue.ToString & "'"
            Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)
            Dim dtrTest As DataRow

            dtRuleSetComboCopy.Rows.Clear()
            dtRuleSetComboCopy = _dtMFRuleSet.Clone()
            For Each dtrTest In dtr
                dtRuleSetComboCopy.ImportRow(CType(dtrTest, DataRow))
            Next

            Dim dvEmployee2 As New DataView(dtRuleSetComboCopy)
            Dim dtGeneral As New DataTable("dvTest")

            dvEmployee2.Sort = "Rule Set asc"
            ' The distinct, sorted rule set names become the rows of qcmbRuleSet, so its
            ' SelectedValue is a bare rule set name that Copy Rules appends to RecordKey.
            dtRuleSetComboCopy = dvEmployee2.ToTable(True, "Rule Set")
            dtRuleSetComboCopy.AcceptChanges()


            With qcmbRuleSet
                .DataSource = dtRuleSetComboCopy
                .DisplayMember = "Rule Set"
                .ValueMember = "Rule Set"

            End With

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Program selector for the Rules tab. Off that tab it only refreshes _dtMFRuleSetDisplay. On
    ''' the Rules tab it runs the save prompt, resets the read and exists flags, and records
    ''' strCurrentProgramRS. It also empties the rule grid until Retrieve Data is used and rebuilds
    ''' the rule set list for the new program.
    ''' </summary>
    Private Sub qcmbProgram_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbProgram.SelectedValueChanged
        DisplayMsg("")
        Dim strRules As String

        If tabctrlReports.SelectedTab.Name <> "tbRules" Then
            'Populate the dataview for the grid under the View tab
            If _dtMFRuleSet.Rows.Count > 0 Then
                If qcmbSystemIDRS.SelectedValue IsNot Nothing Then
                    If qcmbProgram.SelectedValue IsNot Nothing Then
                        Try
                            _dtMFRuleSetDisplay.Rows.Clear()

                            strRules = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & "'"
                            Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)          'The _dtMFRuleSet dataset will be loaded in the process method of the form.  It should never change.
                            Dim dtrTest As DataRow

                            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone()
                            _dtMFRuleSetDisplay.Rows.Clear()
                            For Each dtrTest In dtr
                                _dtMFRuleSetDisplay.ImportRow(CType(dtrTest, DataRow))
                            Next

                            Try
                                Dim dvEmployee2 As New DataView(_dtMFRuleSetDisplay)

                                dvEmployee2.Sort = "Rule Set asc"
                                _dtMFRuleSetDisplay = dvEmployee2.ToTable(True, "Rule Set")
                                _dtMFRuleSetDisplay.AcceptChanges()

                            Catch ex As Exception

                            End Try
                        Catch ex As Exception

                        End Try
                    End If
                End If
            End If
            Exit Sub
        End If

        If _IsDirty Then
            Dim intResult As DialogResult = MessageBox.Show( _
            "You have unsaved changes in this form. Do you want to save them before closing?", _
            "Save Dialog", _
            MessageBoxButtons.YesNoCancel, _
            MessageBoxIcon.Question)

            If intResult = DialogResult.Cancel Then
                RemoveHandler qcmbProgram.SelectedValueChanged, AddressOf qcmbProgram_SelectedValueChanged
                qcmbProgram.SelectedValue = strCurrentProgramRS
                AddHandler qcmbProgram.SelectedValueChanged, AddressOf qcmbProgram_SelectedValueChanged
                Exit Sub
            End If
            If intResult = DialogResult.Yes Then
                If ValidateRules() = False Then
                    RemoveHandler qcmbProgram.SelectedValueChanged, AddressOf qcmbProgram_SelectedValueChanged
                    qcmbProgram.SelectedValue = strCurrentProgramRS
                    AddHandler qcmbProgram.SelectedValueChanged, AddressOf qcmbProgram_SelectedValueChanged
                    Exit Sub
                Else
                    UpdateRules()
                End If
            End If
        End If

        _IsDirty = False
        booRecordRead = False
        booRecordExists = False

        'Need to clear out Rules datatable and grid
        Try
            ' SelectedValue can be Nothing or blank, for example while the combo is unbound.
            ' Calling ToString on Nothing throws, and the Catch turns that into a blank
            ' strCurrentProgramRS and an early return, leaving the grid untouched.
            strCurrentProgramRS = qcmbProgram.SelectedValue.ToString
            If qcmbProgram.SelectedValue.ToString.Trim = "" Then Exit Sub
        Catch ex As Exception
            strCurrentProgramRS = ""
            Exit Sub
        End Try

        ' The grid is emptied so rules of the previous program are not shown under the new one.
        dtRules.Rows.Clear()
        SetupRuleGrid()

        'Populate the dataview for the grid under the General tab
        Try
            _dtMFRuleSetDisplay.Rows.Clear()

            ' The key uses the Rules-tab ID, so ID "A1" and program "PAY" match rows whose
            ' IDProgramKey is 'A1PAY'.
            strRules = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & "'"
            Dim dtrGeneral() As DataRow = _dtMFRuleSet.Select(strRules)
            Dim dtrTest As DataRow

            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone()
            _dtMFRuleSetDisplay.Rows.Clear()
            For Each dtrTest In dtrGeneral
                _dtMFRuleSetDisplay.ImportRow(CType(dtrTest, DataRow))
            Next

            Try
                Dim dvEmployee2 As New DataView(_dtMFRuleSetDisplay)

                dvEmployee2.Sort = "Rule Set asc"
                _dtMFRuleSetDisplay = dvEmployee2.ToTable(True, "Rule Set")
                _dtMFRuleSetDisplay.AcceptChanges()

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try


        If DoesRuleExist() Then
            DisplayMsg("Record exists.  Please use Retrieve Data to load the record.")
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Selector for the copy-source Program. It rebuilds qcmbRuleSet from the distinct rule sets of
    ''' the copy-source ID and this program. With no program selected it only empties
    ''' dtRuleSetComboCopy and keeps the current binding.
    ''' </summary>
    Private Sub qcmbProgramCopy_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbProgramCopy.SelectedValueChanged

        Try
            ' OrElse keeps ToString from being called on Nothing, and the Catch treats any other
            ' failure of this check the same way.
            If qcmbProgramCopy.SelectedValue Is Nothing OrElse qcmbProgramCopy.SelectedValue.ToString.Trim = "" Then
                dtRuleSetComboCopy.Rows.Clear()
                Exit Sub
            End If
        Catch ex As Exception
            dtRuleSetComboCopy.Rows.Clear()

            Exit Sub
        End Try

        dtRuleSetComboCopy.Rows.Clear()

        Try
            Dim strRules As String = "IDProgramKey = '" & qcmbSystemIDRSCopy.SelectedValue.ToString & qcmbProgramCopy.SelectedValue.ToString & "'"
            Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)
            Dim dtrTest As DataRow

            dtRuleSetComboCopy = _dtMFRuleSet.Clone()
            For Each dtrTest In dtr
                dtRuleSetComboCopy.ImportRow(CType(dtrTest, DataRow))
            Next

            Dim dvEmployee2 As New DataView(dtRuleSetComboCopy)
            Dim dtGeneral As New DataTable("dvTest")

            dvEmployee2.Sort = "Rule Set asc"
            dtRuleSetComboCopy = dvEmployee2.ToTable(True, "Rule Set")
            dtRuleSetComboCopy.AcceptChanges()


            With qcmbRuleSet
                .DataSource = dtRuleSetComboCopy
                .DisplayMember = "Rule Set"
                .ValueMember = "Rule Set"

            End With

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Runs when focus leaves the rule set entry control, and only when its FieldChanged flag is
    ''' set. GetValues(True)(0) is taken as the rule set name, and the save prompt appears only when
    ''' there are unsaved edits and that name differs from strCurrentRuleSetRS. Cancel or a failed
    ''' validation restores the System ID combo to strCurrentIDRS and returns before the new rule
    ''' set is recorded.
    ''' </summary>
    Private Sub UcMFRuleSet1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcMFRuleSet1.Leave

        With UcMFRuleSet1
            'We have tabbed to a new control - check whether the control changed
            If .FieldChanged = True Then

                'Clear the control value changed
                .FieldChanged = False
                booRecordRead = False
                booRecordExists = False

                Dim strValues() As String = UcMFRuleSet1.GetValues(True)

                If _IsDirty And strValues(0) <> strCurrentRuleSetRS Then
                    Dim intResult As DialogResult = MessageBox.Show( _
                "You have unsaved changes in this form. Do you want to save them before closing?", _
                "Save Dialog", _
                MessageBoxButtons.YesNoCancel, _
                MessageBoxIcon.Question)

                    If intResult = DialogResult.Cancel Then
                        RemoveHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                        qcmbSystemIDRS.SelectedValue = strCurrentIDRS
                        AddHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                        Exit Sub
                    End If
                    If intResult = DialogResult.Yes Then
                        If ValidateRules() = False Then
                            RemoveHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                            qcmbSystemIDRS.SelectedValue = strCurrentIDRS
                            AddHandler qcmbSystemIDRS.SelectedValueChanged, AddressOf qcmbSystemIDRS_SelectedValueChanged
                            Exit Sub
                        Else
                            UpdateRules()
                        End If
                    End If
                End If
                'Clear out the data in the grid.  The data will be loaded when Retrieve Data is clicked
                dtRules.Rows.Clear()
                SetupRuleGrid()

                _IsDirty = False
                .FieldChanged = False

                ' strCurrentRuleSetRS becomes the third part of the RecordKey that GetRules
                ' filters on.
                strCurrentRuleSetRS = strValues(0)


                strCurrentIDRS = qcmbSystemIDRS.SelectedValue.ToString
                If DoesRuleExist() Then
                    DisplayMsg("Record exists.  Please use Retrieve Data to load the record.")
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Filters keystrokes in the rule grid's text editor; it is attached in
    ''' qgrdRules_EditingControlShowing rather than through Handles. Columns 7 and 8 accept only the
    ''' digits 0 to 9, and column 14 accepts letters, digits and white space. Backspace always
    ''' passes, and any other key in those columns is replaced with the null character.
    ''' </summary>
    Private Sub qgrdRules_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'Use this code if you want the grid to handle the text.  To use it, you have to add the handle for the KeyPress event.

        Dim Index As Integer = qgrdRules.CurrentCell.ColumnIndex
        Select Case Index
            Case 7, 8
                'PHYSICIAN CODE  ,  REFER PHYS CODE
                'E is the argument of your event handler
                If Not e.KeyChar = ControlChars.Back Then           'Use backspace

                    If e.KeyChar < "0" Or e.KeyChar > "9" Then
                        e.KeyChar = CChar("")           'Do Nothing
                    End If
                End If
            Case 14
                'NAME
                If Not e.KeyChar = ControlChars.Back Then           'Use backspace
                    If Char.IsLetter(e.KeyChar) Or Char.IsNumber(e.KeyChar) Or Char.IsWhiteSpace(e.KeyChar) Or Char.IsLetterOrDigit(e.KeyChar) Then
                        'Do nothing
                    Else
                        e.KeyChar = Chr(0)           'Do Nothing
                    End If
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Any edit of a data row marks that row by setting column 21 to "yes", resets the three
    ''' warning flags, and sets _IsDirty so that selection changes raise the save prompt. Changes
    ''' with row index -1, which is the header row, are ignored.
    ''' </summary>
    Private Sub qgrdRules_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdRules.CellValueChanged

        If e.RowIndex <> -1 Then
            qgrdRules.SetCellValue(21, e.RowIndex, "yes")
            _GroupWarningGiven = False
            _UserWarningGiven = False
            _EnvironmentWarning = False
            _IsDirty = True
        End If
    End Sub

    ''' <summary>
    ''' DataGridView reuses one editing TextBox across cells, so the KeyPress handler is removed
    ''' before it is added to keep a single subscription. Once attached it stays on that TextBox for
    ''' other columns as well, which is why qgrdRules_KeyPress checks the column itself.
    ''' </summary>
    Private Sub qgrdRules_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles qgrdRules.EditingControlShowing

        Dim Index As Integer = qgrdRules.CurrentCell.ColumnIndex

        Select Case Index
            Case 7, 8, 14
                Dim TextBox As System.Windows.Forms.TextBox = CType(e.Control, System.Windows.Forms.TextBox)
                ' Add the event handler.
                RemoveHandler TextBox.KeyPress, AddressOf qgrdRules_KeyPress
                AddHandler TextBox.KeyPress, AddressOf qgrdRules_KeyPress
        End Select
    End Sub


    ''' <summary>
    ''' Saves the rules, then moves qcmbProgram to the program that follows the current one in
    ''' dtProgramRS. The loop sets booFound on the current program and selects the next row on the
    ''' following pass. With programs A, B and C and B selected, it picks C; with C selected,
    ''' nothing changes.
    ''' </summary>
    Private Sub tsbSaveAndNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSaveAndNext.Click, tsbSaveAndNext.Click
        Dim booFound As Boolean
        If UpdateRules() Then
            For Each dtrProgram_Code As DataRow In dtProgramRS.Rows
                If booFound Then
                    ' Changing SelectedValue raises qcmbProgram_SelectedValueChanged, which loads
                    ' the newly selected program.
                    qcmbProgram.SelectedValue = dtrProgram_Code("Program")
                    dtRules.Rows.Clear()
                    Exit For

                ElseIf dtrProgram_Code("Program").ToString = qcmbProgram.SelectedValue.ToString Then
                    booFound = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moving focus to qcmbProgram and back makes UcMFRuleSet1 raise Leave, so UcMFRuleSet1_Leave
    ''' runs its change check without the user tabbing out.
    ''' </summary>
    Private Sub _ChangeFocus() Handles UcMFRuleSet1.ChangeFocus
        qcmbProgram.Focus()
        UcMFRuleSet1.Focus()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the rule set control does the same as the Get Rules button, but without
    ''' the check for the Rules tab.
    ''' </summary>
    Private Sub _EnterPressed() Handles UcMFRuleSet1.EnterPressed
        GetRules()
        booRecordRead = True
        CheckButtonSecurity()
        DisplayMsg("")
    End Sub

    ''' <summary>
    ''' Any edit of a program row sets column 4 to "Y". Values typed into column 2 are converted to
    ''' upper case unless the server data type is "QDBI", and _IsDirty is then set.
    ''' </summary>
    Private Sub qgrdPrograms_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdPrograms.CellValueChanged
        If e.RowIndex <> -1 Then
            qgrdPrograms.Item(4, e.RowIndex).Value = "Y"        'Make changed rows active for unapprove
            If e.ColumnIndex = 2 Then
                If _MySocketProxy.ServerDataType <> "QDBI" Then
                    qgrdPrograms.Item(e.ColumnIndex, e.RowIndex).Value = qgrdPrograms.Item(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper
                End If
            End If
            _IsDirty = True
        End If
    End Sub

    ''' <summary>
    ''' Loads into dtRules the rows of _dtMFRuleSet whose RecordKey is the system ID, program and
    ''' rule set joined together, then rebuilds the rule grid. If no rule set has been recorded yet,
    ''' it is read from UcMFRuleSet1 first. The return value is always an empty string, and the
    ''' callers here use the method only for its effect on dtRules.
    ''' </summary>
    Private Function GetRules() As String


        ' Cleared first, so if a selector has no value and building the filter throws, the grid's
        ' table is left with no rows.
        dtRules.Rows.Clear()

        If strCurrentRuleSetRS.Trim = "" Then
            Dim strValues() As String = UcMFRuleSet1.GetValues(True)
            strCurrentRuleSetRS = strValues(0)
        End If

        Try
            Dim strRules As String = "RecordKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & strCurrentRuleSetRS & "'"
            Dim dtr() As DataRow = _dtMFRuleSet.Select(strRules)
            Dim dtrTest As DataRow

            dtRules = _dtMFRuleSet.Clone()
            For Each dtrTest In dtr
                dtRules.ImportRow(CType(dtrTest, DataRow))
            Next

            SetupRuleGrid()

        Catch ex As Exception

        End Try

        Return ""
    End Function

End Class
