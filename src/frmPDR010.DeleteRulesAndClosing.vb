' Deletes rules on the server and refreshes the local rule-set lists, and saves the form's layout
' when it closes. DeleteRules runs a three-step server exchange: SaveRulesFirstCall, then
' SaveRulesSecondCall repeated, then SaveRulesThirdCall. It then reloads rules for each row of
' dtID and rebuilds distinct, sorted rule-set lists for the copy and main selections.
' SaveRulesThirdCall holds the UI thread in a message-pumping loop until _IsProcessing is cleared,
' so its callbacks must clear that flag. On closing, SaveSettings either clears stored settings,
' or queues window geometry and grid column widths and commits them with one UpdateSettings call.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the last command of the save sequence on the given socket and returns only after the
    ''' server exchange ends; the result stays Nothing, since nothing assigns it after the first
    ''' line.
    ''' </summary>
    Protected Friend Function SaveRulesThirdCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String
        Dim _ServerCommandInfo As TELTANORDataStructures.ServerCommandInfo

        SaveRulesThirdCall = Nothing

        ' Records are cached and reset before sending, so rows from an earlier exchange are not
        ' mixed into this reply.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        DisplayMsg("Registering Callback Delegate..")
        ' register the callback function
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        ' ProcessDatabaseReturn handles both per-command and receive-complete notifications;
        ' HandleTimeout covers a server that never answers.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayMsg("Sending query to server..")

        _SearchSocket = SearchSocket

        _SearchSocket.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        _ServerCommandInfo = New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "05", "02", "03", "N", "")

        ' The flag is raised before SendCommand; if it were set after, a fast reply that had
        ' already cleared it would be overwritten and the wait loop would never end.
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = _ServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With


        DisplayMsg("Query sent waiting for server..")

        ' DoEvents keeps the form painting and lets callbacks run; the loop ends only when
        ' something clears _IsProcessing, so without a reply or timeout this call never returns.
        While _IsProcessing
            Application.DoEvents()
        End While

        Return SaveRulesThirdCall
    End Function

    Private Function DeleteRules() As String
        Dim strSearch As String

        intTotalRowsSent = 0
        ' The row counter is reset first so the save sequence starts counting from zero.
        SaveRulesFirstCall(_MySocketProxy, True)

        ' The loop body is empty because each SaveRulesSecondCall does the work; calls repeat
        ' until one returns False.
        While SaveRulesSecondCall(_MySocketProxy, True)
        End While
        SaveRulesThirdCall(_MySocketProxy, True)

        ' Local rule tables are emptied before reloading so rows of deleted rules cannot survive
        ' into the lists built below.
        dtRules.Rows.Clear()
        _dtMFRuleSet.Rows.Clear()
        _dtMFRuleSetDisplay.Rows.Clear()

        For Each dr As DataRow In dtID.Rows


            ' Rules are requested again for every ID row before the rule-set tables are filtered
            ' below.
            EntryPoint.GetRules(_MySocketProxy, dr)
        Next


        ' Any exception in this block, such as SelectedValue being Nothing when a copy combo has
        ' no selection, is swallowed and the rest of the block is skipped.
        Try
            ' The key is the system ID and program concatenated, so system "A1" with program "PRG"
            ' gives the filter IDProgramKey = 'A1PRG'.
            strSearch = "IDProgramKey = '" & qcmbSystemIDRSCopy.SelectedValue.ToString & qcmbProgramCopy.SelectedValue.ToString & "'"

            Dim drTemp() = _dtMFRuleSet.Select("" & strSearch & "")
            dtRuleSetComboCopy.Rows.Clear()
            ' Clone copies only the schema, so ImportRow below can add the matching rows with
            ' their values and row state.
            dtRuleSetComboCopy = _dtMFRuleSet.Clone

            For Each dr As DataRow In drTemp
                dtRuleSetComboCopy.ImportRow(dr)

            Next

            ' Do it this way so you can also take the column out
            Dim vw As DataView = New DataView(dtRuleSetComboCopy)
            Dim dtTestRuleSet As New DataTable("dvTest")
            With vw
                .Sort = "Rule Set asc"

                ' ToTable with True returns only the distinct "Rule Set" values in the sort order,
                ' so three rows for set "X" and one for "Y" become two rows, X then Y.
                dtRuleSetComboCopy = .ToTable(True, "Rule Set")
            End With
            dtRuleSetComboCopy.AcceptChanges()


            ' The rule-set combo is bound to the list built from the copy selections, not the main
            ' ones.
            qcmbRuleSet.DataSource = dtRuleSetComboCopy
            qcmbRuleSet.DisplayMember = "Rule Set"
            qcmbRuleSet.ValueMember = "Rule Set"

        Catch ex As Exception

        End Try
        Try

            _dtMFRuleSetDisplay.Rows.Clear()
            ' Same filtering for the main system and program combos, producing
            ' _dtMFRuleSetDisplay; it is not bound to any control here.
            strSearch = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString & qcmbProgram.SelectedValue.ToString & "'"

            Dim drTemp() = _dtMFRuleSet.Select("" & strSearch & "")
            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone

            For Each dr As DataRow In drTemp
                _dtMFRuleSetDisplay.ImportRow(dr)

            Next
            Try
                ' Do it this way so you can also take the column out
                Dim vw As DataView = New DataView(_dtMFRuleSetDisplay)
                With vw
                    .Sort = "Rule Set asc"

                    ' The table is replaced by the distinct, sorted single-column version; if this
                    ' inner step fails, the table keeps all filtered rows and columns.
                    _dtMFRuleSetDisplay = .ToTable(True, "Rule Set")
                End With
                _dtMFRuleSetDisplay.AcceptChanges()

            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try

        ' Always returns an empty string, even when the list rebuilding failed.
        Return ""

    End Function

    Public Sub ClearField()


    End Sub
    Private Sub frmPYC010_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Any exception from saving settings is discarded, so it is not raised from the
            ' closing handler.
            SaveSettings()


        Catch Ex As Exception

        End Try
    End Sub

    Private Sub SaveSettings()


        ' When settings are to be cleared on exit, one clearing entry is committed and no layout
        ' values are saved.
        If booClearSettingsOnExit Then

            AddSettingsUpdate("", "", "", True, False)
            UpdateSettings()

            Exit Sub

        End If


        ' Only this first queued entry passes True as the last argument; every later entry passes
        ' False.
        AddSettingsUpdate("GENERAL", "PRD010FormX", Me.Location.X.ToString, "PRD010FormX", True)
        AddSettingsUpdate("GENERAL", "PRD010FormY", Me.Location.Y.ToString, "PRD010FormY", False)

        AddSettingsUpdate("GENERAL", "PRD010FormWidth", Me.Width.ToString, "PRD010FormWidth", False)
        AddSettingsUpdate("GENERAL", "PRD010FormHeight", Me.Height.ToString, "PRD010FormHeight", False)


        ' Each grid is in its own Try, so a grid with fewer columns than the indexes used loses
        ' only its remaining widths while the other grids are still saved.
        Try


            With qgrdID
                ' Widths are read by column position, so reordering a grid's columns stores each
                ' width under another column's setting name.
                settingsPRD010IDIDWidth = .Columns.Item(0).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010IDIDWidth", settingsPRD010IDIDWidth, "PRD010IDIDWidth", False)
                settingsPRD010IDDescWidth = .Columns.Item(1).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010IDDescWidth", settingsPRD010IDDescWidth, "PRD010IDDescWidth", False)
                settingsPRD010IDGroupWidth = .Columns.Item(2).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010IDGroupWidth", settingsPRD010IDGroupWidth, "PRD010IDGroupWidth", False)

            End With


        Catch Ex As Exception

        End Try

        Try

            With qgrdPrograms
                settingsPRD010PRProgramWidth = .Columns.Item(0).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010PRProgramWidth", settingsPRD010PRProgramWidth, "PRD010PRProgramWidth", False)
                settingsPRD010PRDescWidth = .Columns.Item(1).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010PRDescWidth", settingsPRD010PRDescWidth, "PRD010PRDescWidth", False)
                settingsPRD010PRJCWWidth = .Columns.Item(2).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010PRJCWWidth", settingsPRD010PRJCWWidth, "PRD010PRJCWWidth", False)
                settingsPRD010PRAutoWidth = .Columns.Item(3).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010PRAutoWidth", settingsPRD010PRAutoWidth, "PRD010PRAutoWidth", False)

            End With


        Catch Ex As Exception

        End Try

        Try

            With qgrdRules
                settingsPRD010RSDIFromWidth = .Columns.Item(0).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSDIFromWidth", settingsPRD010RSDIFromWidth, "PRD010RSDIFromWidth", False)
                settingsPRD010RSDIToWidth = .Columns.Item(1).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSDIToWidth", settingsPRD010RSDIToWidth, "PRD010RSDIToWidth", False)
                settingsPRD010RSFormatWidth = .Columns.Item(2).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSFormatWidth", settingsPRD010RSFormatWidth, "PRD010RSFormatWidth", False)
                settingsPRD010RSBannerWidth = .Columns.Item(3).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSBannerWidth", settingsPRD010RSBannerWidth, "PRD010RSBannerWidth", False)
                settingsPRD010RSSepWidth = .Columns.Item(4).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSSepWidth", settingsPRD010RSSepWidth, "PRD010RSSepWidth", False)
                settingsPRD010RSDuplexWidth = .Columns.Item(5).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSDuplexWidth", settingsPRD010RSDuplexWidth, "PRD010RSDuplexWidth", False)
                settingsPRD010RSPage1Width = .Columns.Item(6).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSPage1Width", settingsPRD010RSPage1Width, "PRD010RSPage1Width", False)
                settingsPRD010RSCopiesWidth = .Columns.Item(7).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSCopiesWidth", settingsPRD010RSCopiesWidth, "PRD010RSCopiesWidth", False)
                settingsPRD010RSPriorityWidth = .Columns.Item(8).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSPriorityWidth", settingsPRD010RSPriorityWidth, "PRD010RSPriorityWidth", False)
                settingsPRD010RSDeviceWidth = .Columns.Item(9).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSDeviceWidth", settingsPRD010RSDeviceWidth, "PRD010RSDeviceWidth", False)
                settingsPRD010RSFileWidth = .Columns.Item(10).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSFileWidth", settingsPRD010RSFileWidth, "PRD010RSFileWidth", False)
                settingsPRD010RSUserWidth = .Columns.Item(11).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSUserWidth", settingsPRD010RSUserWidth, "PRD010RSUserWidth", False)
                settingsPRD010RSAcctWidth = .Columns.Item(12).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSAcctWidth", settingsPRD010RSAcctWidth, "PRD010RSAcctWidth", False)
                settingsPRD010RSGroupWidth = .Columns.Item(13).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSGroupWidth", settingsPRD010RSGroupWidth, "PRD010RSGroupWidth", False)
                settingsPRD010RSNameWidth = .Columns.Item(14).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSNameWidth", settingsPRD010RSNameWidth, "PRD010RSNameWidth", False)
                settingsPRD010RSForm2Width = .Columns.Item(15).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSForm2Width", settingsPRD010RSForm2Width, "PRD010RSForm2Width", False)
                settingsPRD010RSEnvWidth = .Columns.Item(16).Width.ToString
                AddSettingsUpdate("GENERAL", "PRD010RSEnvWidth", settingsPRD010RSEnvWidth, "PRD010RSEnvWidth", False)

            End With


        Catch Ex As Exception

        End Try

        ' One commit sends everything queued above, including geometry and any widths read before
        ' a grid failed.
        UpdateSettings()

    End Sub
End Class
