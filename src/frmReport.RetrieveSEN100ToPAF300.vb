' Loads saved presets into the parameter panels of several reports. Each Retrieve method asks the
' shared Preset object to fetch tags for its report code with the fixed arguments "00" and "0001".
' It copies values onto that panel only when the call returns True. Several panels build control
' names and tag names together in loops, so a box named TxtBU3 is filled from the tag BU3. Error
' handling varies by method: PPTERM warns the user, SEN100, PAY021 and PAYUIL stop quietly, and
' DED580, DEDCSB, DEDCSD and CRDCAI let errors outside their inner Try blocks reach the caller.
Imports TELTANORSystem.GUI.Controls
Imports QSSHRXShared

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Class Level Declarations "
#End Region


    ''' <summary>
    ''' The whole body sits in one Try whose Catch warns the user. A failing assignment outside the
    ''' date blocks leaves every later field at its current value, so the order of steps decides what
    ''' survives a bad preset.
    ''' </summary>
    Private Sub RetrievePPTERM()

        Try
            With PPTERM
                'Get the Presets
                If Preset.GetBulkTags(PresetSystem,
                                   "PPTERM",
                                   "00",
                                   "0001") = True Then

                    .TxtReportTitle.Text = Preset.BulkTagsValue("ReportTitle")
                    ' An invalid or empty date is skipped and the picker keeps its value. A
                    ' parseable date outside the picker's MinDate/MaxDate throws; the user is
                    ' warned and the remaining fields still load.
                    Try
                        If IsDate(Preset.BulkTagsValue("Activity")) Then
                            .dtpActivityDate.Value = Preset.BulkTagsValue("Activity")
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try
                    Try
                        If IsDate(Preset.BulkTagsValue("TermDate")) Then
                            .dtpTermDate.Value = Preset.BulkTagsValue("TermDate")
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End Try

                    ' These assignments run after both date blocks, so a bad date does not stop
                    ' the term code, update flag or employee types from loading. A failure here,
                    ' though, skips every line after it in this block.
                    .cboTermCode.SelectedValue = Preset.BulkTagsValue("TermCode")
                    .cboUpdate.SelectedValue = Preset.BulkTagsValue("Update")
                    .UcMFEmpType1.setValuesFromString(Preset.BulkTagsValue("emptype"))

                End If
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' The Catch is empty, so the first failure ends loading without a message. Fields assigned
    ''' before the failure keep their new values, and every later field keeps the value it had
    ''' before the call.
    ''' </summary>
    Private Sub RetrieveSEN100()

        Try
            With SEN100
                'Get the Presets
                If Preset.GetBulkTags(PresetSystem,
                                   "SEN100",
                                   "00",
                                   "0001") = True Then

                    .TxtReportTitle.Text = Preset.BulkTagsValue("ReportTitle")
                    ' This fills 5 outer boxes and 25 inner boxes, 30 in all. For example, x=2
                    ' fills TxtJobCode2 from JobCode2, and x=2, y=3 fills TxtJobCode23 from
                    ' JobCode23.
                    For x As Integer = 1 To 5
                        Dim TxtJobCode As String = "TxtJobCode" & x.ToString
                        ' The string indexer of Controls searches only the direct children of the
                        ' panel and returns Nothing when no name matches. Reading Text on Nothing
                        ' then throws, which stops the rest of the load through the empty Catch.
                        CType(SEN100.Controls(TxtJobCode), TextBox).Text = Preset.BulkTagsValue("JobCode" & x.ToString)
                        For y As Integer = 1 To 5
                            Dim TxtJobCode1 As String = "TxtJobCode" & x.ToString & y.ToString
                            CType(SEN100.Controls(TxtJobCode1), TextBox).Text = Preset.BulkTagsValue("JobCode" & x.ToString & y.ToString)
                        Next
                    Next
                    For x As Integer = 1 To 10
                        Dim TxtBU As String = "TxtBU" & x.ToString
                        CType(SEN100.Controls(TxtBU), TextBox).Text = Preset.BulkTagsValue("BU" & x.ToString)
                    Next
                    For x As Integer = 1 To 10
                        Dim TxtEmpType As String = "TxtEmpType" & x.ToString
                        CType(SEN100.Controls(TxtEmpType), TextBox).Text = Preset.BulkTagsValue("EmpType" & x.ToString)
                    Next
                    For x As Integer = 1 To 10
                        Dim TxtRC As String = "TxtRC" & x.ToString
                        CType(SEN100.Controls(TxtRC), TextBox).Text = Preset.BulkTagsValue("RC" & x.ToString)
                    Next

                    ' These dates have no per-field Try as PPTERM does. A parseable date outside a
                    ' picker's allowed range therefore stops the load here, and DaysCont, the
                    ' combos and SSNMask are left unset.
                    If IsDate(Preset.BulkTagsValue("ExtDateFrom")) Then
                        .dtpExtDateFrom.Value = Preset.BulkTagsValue("ExtDateFrom")
                    End If
                    If IsDate(Preset.BulkTagsValue("ExtDateTo")) Then
                        .dtpExtDateTo.Value = Preset.BulkTagsValue("ExtDateTo")
                    End If
                    If IsDate(Preset.BulkTagsValue("RptDateFrom")) Then
                        .dtpRptDateFrom.Value = Preset.BulkTagsValue("RptDateFrom")
                    End If
                    If IsDate(Preset.BulkTagsValue("RptDateTo")) Then
                        .dtpRptDateTo.Value = Preset.BulkTagsValue("RptDateTo")
                    End If

                    ' The combo values are assigned directly from stored text, so they only take
                    ' effect when the stored text matches a value in the combo.
                    .TxtDaysCont.Text = Preset.BulkTagsValue("DaysCont")
                    .cboSortBy.SelectedValue = Preset.BulkTagsValue("SortBy")
                    .cboIncludeTerm.SelectedValue = Preset.BulkTagsValue("IncludeTerm")
                    .cboReportType.SelectedValue = Preset.BulkTagsValue("ReportType")
                    .cboPrint.SelectedValue = Preset.BulkTagsValue("Print")
                    .TxtSSNMask.Text = Preset.BulkTagsValue("SSNMask")
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as SEN100: a silent Catch, so the first error leaves every later field at its
    ''' current value.
    ''' </summary>
    Private Sub RetrievePAY021()

        Try
            With PAY021
                'Get the Presets
                If Preset.GetBulkTags(PresetSystem,
                                   "PAY021",
                                   "00",
                                   "0001") = True Then

                    .txtReportTitle.Text = Preset.BulkTagsValue("ReportTitle")
                    .cboPayrollType.SelectedValue = Preset.BulkTagsValue("PayrollType")
                    .cboSortOption.SelectedValue = Preset.BulkTagsValue("SortOption")
                    .cboSSNMask.SelectedValue = Preset.BulkTagsValue("SSNMask")
                    .cboTerminated.SelectedValue = Preset.BulkTagsValue("Terminated")
                    ' An out-of-range TermDate throws at this point, before any of the 40 BU, RC,
                    ' CG and PL boxes below are filled.
                    If IsDate(Preset.BulkTagsValue("TermDate")) Then
                        .dtpTermDate.Value = Preset.BulkTagsValue("TermDate")
                    End If

                    ' Four groups of 10 boxes each. For example, x=7 fills TxtCG7 from the tag
                    ' CG7.
                    For x As Integer = 1 To 10
                        Dim TxtBU As String = "TxtBU" & x.ToString
                        CType(PAY021.Controls(TxtBU), TextBox).Text = Preset.BulkTagsValue("BU" & x.ToString)
                    Next
                    For x As Integer = 1 To 10
                        Dim TxtRC As String = "TxtRC" & x.ToString
                        CType(PAY021.Controls(TxtRC), TextBox).Text = Preset.BulkTagsValue("RC" & x.ToString)
                    Next
                    For x As Integer = 1 To 10
                        Dim TxtCG As String = "TxtCG" & x.ToString
                        CType(PAY021.Controls(TxtCG), TextBox).Text = Preset.BulkTagsValue("CG" & x.ToString)
                    Next

                    For x As Integer = 1 To 10
                        Dim TxtPL As String = "TxtPL" & x.ToString
                        CType(PAY021.Controls(TxtPL), TextBox).Text = Preset.BulkTagsValue("PL" & x.ToString)
                    Next

                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RetrievePAYUIL()

        Try
            With PAYUIL
                'Get the Presets
                If Preset.GetBulkTags(PresetSystem,
                                   "PAYUIL",
                                   "00",
                                   "0001") = True Then

                    ' Both combos are set before the loops, so a failure in the scans below does
                    ' not affect them.
                    .cboIDType.SelectedValue = Preset.BulkTagsValue("IDType")
                    .cboFrequency.SelectedValue = Preset.BulkTagsValue("Frequency")

                    ' Each i rescans every control on the panel. The exact type test (Is, not
                    ' TypeOf) ignores subclasses of TELTANORTextBox. A missing qtxtBU box is
                    ' simply left unfilled rather than aborting, unlike the indexed lookups in
                    ' SEN100 and PAY021.
                    For i As Integer = 1 To 20
                        For Each ctl As Control In PAYUIL.Controls
                            If ctl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                                Dim txtBox As TELTANORSystem.GUI.Controls.TELTANORTextBox
                                txtBox = CType(ctl, TELTANORSystem.GUI.Controls.TELTANORTextBox)
                                Try
                                    If txtBox.Name = "qtxtBU" & CStr(i) Then
                                        txtBox.Text = Preset.BulkTagsValue("BU" & i.ToString)
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        Next
                    Next
                    ' Each control is tested against three names in turn. For i=4 that is
                    ' qtxtDeduction4 from Ded4, txtEmprMonPd4 from MonPd4, and txtNumOver4 from
                    ' NumOver4. A failure in one control's Try skips only that control.
                    For i As Integer = 1 To 8
                        For Each ctl As Control In PAYUIL.Controls
                            If ctl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                                Dim txtBox As TELTANORSystem.GUI.Controls.TELTANORTextBox
                                txtBox = CType(ctl, TELTANORSystem.GUI.Controls.TELTANORTextBox)
                                Try
                                    If txtBox.Name = "qtxtDeduction" & CStr(i) Then
                                        txtBox.Text = Preset.BulkTagsValue("Ded" & i.ToString)
                                    End If
                                    If txtBox.Name = "txtEmprMonPd" & CStr(i) Then
                                        txtBox.Text = Preset.BulkTagsValue("MonPd" & i.ToString)
                                    End If
                                    If txtBox.Name = "txtNumOver" & CStr(i) Then
                                        txtBox.Text = Preset.BulkTagsValue("NumOver" & i.ToString)
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        Next
                    Next

                    ' Email is the last field read. It is only reached when neither scan raised an
                    ' exception outside its own per-control Try.
                    .txtEmail.Text = Preset.BulkTagsValue("Email")

                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' There is no outer Try, so an exception from the title or year lines goes to whoever called
    ''' this method.
    ''' </summary>
    Private Sub RetrieveDED580()

        With DED580
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "DED580",
                               "00",
                               "0001") = True Then

                ' This report stores its title under the tag Title rather than ReportTitle.
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                Try
                    ' A failure while setting the district combo is ignored, so the fiscal year
                    ' below still loads.
                    SetDistrictCombo(.qcmbDistrict, "Dist")
                Catch ex As Exception

                End Try
                .qtxtFY.Text = Preset.BulkTagsValue("Year")


            End If
        End With

    End Sub

    ''' <summary>
    ''' Like DED580, this method has no outer Try. Any exception not caught by the one inner block
    ''' reaches the caller, and it leaves all later SelectionFields entries as they were.
    ''' </summary>
    Private Sub RetrieveDEDCSB()

        With DEDCSB
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "DEDCSB",
                               "00",
                               "0001") = True Then

                ' Here the district combo call is not guarded, unlike in DED580. If it fails,
                ' nothing after it loads.
                SetDistrictCombo(.qcboDistrict, "Dist")
                .qtxtReportName.Text = Preset.BulkTagsValue("Name")
                Try
                    ' The tag text is implicitly converted to an Integer index. A value that is
                    ' not numeric, or an index outside the list, throws; the exception is
                    ' swallowed and the combo keeps its current selection.
                    .qcboRunOption.SelectedIndex = Preset.BulkTagsValue("RunOpt")
                Catch ex As Exception

                End Try

                ' Ten entries are loaded, indexes 0 through 9. SelectionFields must hold at least
                ' ten, or the exception escapes this method.
                For i As Integer = 0 To 9
                    Dim iVD As Integer
                    ' Tag names for each entry end in i times 38. For example, i=0 reads VD0, i=3
                    ' reads VD114, and i=9 reads VD342, with the same suffix on every tag of that
                    ' entry.
                    iVD = i * 38

                    ' Each property takes the tag value as returned, with no parsing or check, so
                    ' empty or missing tags go straight into the entry.
                    .SelectionFields(i).VolDed = Preset.BulkTagsValue("VD" & iVD)
                    .SelectionFields(i).PlanCode = Preset.BulkTagsValue("PlCode" & iVD)

                    .SelectionFields(i).Code01 = Preset.BulkTagsValue("Code01" & iVD)
                    .SelectionFields(i).Code02 = Preset.BulkTagsValue("Code02" & iVD)
                    .SelectionFields(i).Code03 = Preset.BulkTagsValue("Code03" & iVD)
                    .SelectionFields(i).Code04 = Preset.BulkTagsValue("Code04" & iVD)
                    .SelectionFields(i).Code05 = Preset.BulkTagsValue("Code05" & iVD)
                    .SelectionFields(i).Code06 = Preset.BulkTagsValue("Code06" & iVD)
                    .SelectionFields(i).Code07 = Preset.BulkTagsValue("Code07" & iVD)
                    .SelectionFields(i).Code08 = Preset.BulkTagsValue("Code08" & iVD)
                    .SelectionFields(i).Code09 = Preset.BulkTagsValue("Code09" & iVD)
                    .SelectionFields(i).Code10 = Preset.BulkTagsValue("Code10" & iVD)

                    ' The tags SkipFR, EOpt and ROpt feed the properties SkipFreq, EmployeeOpt and
                    ' EmployerOpt, so the tag names do not match the property names.
                    .SelectionFields(i).SkipIH = Preset.BulkTagsValue("SkipIH" & iVD)
                    .SelectionFields(i).SkipFreq = Preset.BulkTagsValue("SkipFR" & iVD)

                    .SelectionFields(i).EmployeeOpt = Preset.BulkTagsValue("EOpt" & iVD)
                    .SelectionFields(i).EmployeeOld = Preset.BulkTagsValue("EOld" & iVD)
                    .SelectionFields(i).EmployeeNew = Preset.BulkTagsValue("ENew" & iVD)

                    .SelectionFields(i).EmployerOpt = Preset.BulkTagsValue("ROpt" & iVD)
                    .SelectionFields(i).EmployerOld = Preset.BulkTagsValue("ROld" & iVD)
                    .SelectionFields(i).EmployerNew = Preset.BulkTagsValue("RNew" & iVD)

                    .SelectionFields(i).MinimumOpt = Preset.BulkTagsValue("MinOpt" & iVD)
                    .SelectionFields(i).MinimumOld = Preset.BulkTagsValue("MinOld" & iVD)
                    .SelectionFields(i).MinimumNew = Preset.BulkTagsValue("MinNew" & iVD)

                    .SelectionFields(i).MaximumOpt = Preset.BulkTagsValue("MaxOpt" & iVD)
                    .SelectionFields(i).MaximumOld = Preset.BulkTagsValue("MaxOld" & iVD)
                    .SelectionFields(i).MaximumNew = Preset.BulkTagsValue("MaxNew" & iVD)

                    .SelectionFields(i).BalanceOpt = Preset.BulkTagsValue("BalOpt" & iVD)
                    .SelectionFields(i).BalanceOld = Preset.BulkTagsValue("BalOld" & iVD)
                    .SelectionFields(i).BalanceNew = Preset.BulkTagsValue("BalNew" & iVD)

                    .SelectionFields(i).LimitOpt = Preset.BulkTagsValue("LimOpt" & iVD)
                    .SelectionFields(i).LimitOld = Preset.BulkTagsValue("LimOld" & iVD)
                    .SelectionFields(i).LimitNew = Preset.BulkTagsValue("LimNew" & iVD)

                    .SelectionFields(i).SubjectOpt = Preset.BulkTagsValue("SubOpt" & iVD)
                    .SelectionFields(i).SubjectOld = Preset.BulkTagsValue("SubOld" & iVD)
                    .SelectionFields(i).SubjectNew = Preset.BulkTagsValue("SubNew" & iVD)

                    .SelectionFields(i).FreqSchedOpt = Preset.BulkTagsValue("FrOpt" & iVD)
                    .SelectionFields(i).FreqSchedOld = Preset.BulkTagsValue("FrOld" & iVD)
                    .SelectionFields(i).FreqSchedNew = Preset.BulkTagsValue("FrNew" & iVD)

                Next

            End If
        End With

    End Sub

    Private Sub RetrieveDEDCSD()

        With DEDCSD
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "DEDCSD",
                               "00",
                               "0001") = True Then

                Try
                    ' This has its own Try, so an invalid Action index does not stop the district
                    ' combos and text fields from loading.
                    .qcmbBxAction.SelectedIndex = Preset.BulkTagsValue("Action")
                Catch ex As Exception

                End Try

                ' These two calls are unguarded. If either fails, the exception leaves the method
                ' before the From and To text is loaded.
                SetDistrictCombo(.qcmbBxFrom, "DistFrom")
                SetDistrictCombo(.qcmbBxTo, "DistTo")

                .qtxtFrom.Text = Preset.BulkTagsValue("From")
                .qtxtTo.Text = Preset.BulkTagsValue("To")
                ' All three indexes share one Try. If Option fails, Zero and RptOpt are skipped as
                ' well, but the BU boxes and report name still load.
                Try
                    .qcboOption.SelectedIndex = Preset.BulkTagsValue("Option")
                    .qcboZero.SelectedIndex = Preset.BulkTagsValue("Zero")
                    .qcboReportOpt.SelectedIndex = Preset.BulkTagsValue("RptOpt")
                Catch ex As Exception

                End Try
                ' The tag names use two-digit suffixes, BU01 through BU10, unlike the BU1 to BU10
                ' tags used by SEN100, PAY021 and PAYUIL.
                .qtxtBU01.Text = Preset.BulkTagsValue("BU01")
                .qtxtBU02.Text = Preset.BulkTagsValue("BU02")
                .qtxtBU03.Text = Preset.BulkTagsValue("BU03")
                .qtxtBU04.Text = Preset.BulkTagsValue("BU04")
                .qtxtBU05.Text = Preset.BulkTagsValue("BU05")
                .qtxtBU06.Text = Preset.BulkTagsValue("BU06")
                .qtxtBU07.Text = Preset.BulkTagsValue("BU07")
                .qtxtBU08.Text = Preset.BulkTagsValue("BU08")
                .qtxtBU09.Text = Preset.BulkTagsValue("BU09")
                .qtxtBU10.Text = Preset.BulkTagsValue("BU10")

                .qtxtReportName.Text = Preset.BulkTagsValue("Name")

            End If
        End With

    End Sub

    ''' <summary>
    ''' The whole preset for this report is one credit file value, read only when the fetch
    ''' succeeds.
    ''' </summary>
    Private Sub RetrieveCRDCAI()

        With CRDCAI
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "CRDCAI",
                               "00",
                               "0001") = True Then

                .qtxtCredFile.Text = Preset.BulkTagsValue("CredFile")

            End If
        End With

    End Sub

    Private Sub RetrievePAF300()

        ' The selected tree entry decides which report code's presets are fetched. Both codes then
        ' go through the same GetFieldsPAF300 routine. Any other selTree value loads nothing.
        If selTree = "paf300" Then
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "PAF300",
                               "00",
                               "0001") = True Then

                ' GetFieldsPAF300 runs only after a GetBulkTags call that returned True, the same
                ' rule the other Retrieve methods keep before reading BulkTagsValue.
                GetFieldsPAF300()

            End If
        ElseIf selTree = "paf302" Then
            'Get the Presets
            If Preset.GetBulkTags(PresetSystem,
                               "PAF302",
                               "00",
                               "0001") = True Then

                GetFieldsPAF300()

            End If
        End If

    End Sub

End Class
