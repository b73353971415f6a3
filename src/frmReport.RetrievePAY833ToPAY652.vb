' Fills the selection controls on several report forms owned by frmReport from saved
' bulk-selection presets, one Retrieve method per report. Each method first calls
' Preset.GetBulkTags with the report's preset name and the fixed arguments "00" and "0001". Only
' when that call returns True does the method read values by key with Preset.BulkTagsValue. It
' then writes those values into text boxes, combo boxes, date pickers, check boxes and multi-value
' list controls. District combos are filled through SetDistrictCombo, or through
' SetDistrictComboQDBI when the server data type is QDBI. Some conversions sit inside empty Try
' blocks so that one bad value is skipped; others are unguarded and end the method early when they
' fail.
#Region " Imports Statements "

Imports QSSNETShared.AppColors
Imports QSSNETBase
Imports Microsoft.Win32
Imports TELTANOR.Data
Imports QSSNETShared.UCEnableControls
Imports TELTANORSystem.GUI.Controls

Imports RalviDor.ucEnableControls
Imports QSSNETBase.Functions
Imports QSSNETBase.DataEnums
Imports QSSNETBase.FormEnums
Imports QSSNETBase.Enums
Imports QSSNETBase.Declarations
Imports RalviDor.EntryPoint

#End Region

Partial Public Class frmReport
    Inherits Form


    'Retrieve Bulk Selection Tags
    Private Sub RetrievePay833()

        ' Everything below depends on this load succeeding: when GetBulkTags returns anything but
        ' True, no control on PAY833 is touched and the form keeps whatever it already shows.
        If Preset.GetBulkTags(PresetSystem, "PAY833", "00", "0001") = True Then

            ' The district combo is not set from the raw value here; the helper receives the combo
            ' and the tag key "Dist".
            SetDistrictCombo(PAY833.qcmbDistrict, "Dist")
            'Report Title
            PAY833.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
            'Summary Level
            Try
                ' Each combo setting sits in its own empty Try so that one bad value does not stop
                ' the rest from loading. If the stored text is not numeric, CInt throws; if it is
                ' numeric but outside the combo's item range, SelectedIndex throws. In both cases
                ' the combo keeps its current selection. For example, a stored "2" selects the
                ' third item.
                PAY833.qcmbSummaryLevel.SelectedIndex = CInt(Preset.BulkTagsValue("SummLvl"))
            Catch ex As Exception
            End Try
            'Distribution Summary Report Option
            Try
                PAY833.qcmbDistSummary.SelectedIndex = CInt(Preset.BulkTagsValue("DistSumm"))
            Catch ex As Exception
            End Try
            'Report Summary Report Option
            Try
                PAY833.qcmbReportSummary.SelectedIndex = CInt(Preset.BulkTagsValue("RptSumm"))
            Catch ex As Exception
            End Try
            'New Page
            Try
                PAY833.qcmbNewPage.SelectedIndex = CInt(Preset.BulkTagsValue("NewPage"))
            Catch ex As Exception
            End Try
            'Date-Paid From and Date-Paid To
            Try
                ' Both dates share one Try, so if PaidFrom cannot be converted by CDate, PaidTo is
                ' never assigned and both pickers keep their earlier values.
                PAY833.qdateDatePaidFrom.Value = CDate(Preset.BulkTagsValue("PaidFrom"))
                PAY833.qdateDatePaidTo.Value = CDate(Preset.BulkTagsValue("PaidTo"))
            Catch ex As Exception
            End Try

            ' Record Type
            Try
                PAY833.qcmbRecordType.SelectedIndex = CInt(Preset.BulkTagsValue("RecType"))
            Catch ex As Exception
            End Try
            'Cancelled Warrant
            Try
                PAY833.qcmbCancelledWarr.SelectedIndex = CInt(Preset.BulkTagsValue("CancWarr"))
            Catch ex As Exception
            End Try
            'Term CutOFF
            Try
                PAY833.qdateTermCutoff.Value = CDate(Preset.BulkTagsValue("TermDate"))
            Catch ex As Exception
            End Try
            'Portland Code
            Try
                PAY833.qcmbPortLand.SelectedIndex = CInt(Preset.BulkTagsValue("PortLand"))
            Catch ex As Exception
            End Try
            'Date-Paid From
            Try
                PAY833.qdateDatePaidFrom.Value = CDate(Preset.BulkTagsValue("PaidFrom"))
            Catch ex As Exception
            End Try
            'Budget Unit Fields
            PAY833.qtxtBU1.Text = Preset.BulkTagsValue("BU1")
            PAY833.qtxtBU2.Text = Preset.BulkTagsValue("BU2")
            PAY833.qtxtBU3.Text = Preset.BulkTagsValue("BU3")
            PAY833.qtxtBU4.Text = Preset.BulkTagsValue("BU4")
            PAY833.qtxtBU5.Text = Preset.BulkTagsValue("BU5")
            PAY833.qtxtBU6.Text = Preset.BulkTagsValue("BU6")
            PAY833.qtxtBU7.Text = Preset.BulkTagsValue("BU7")
            PAY833.qtxtBU8.Text = Preset.BulkTagsValue("BU8")
            PAY833.qtxtBU9.Text = Preset.BulkTagsValue("BU9")
            PAY833.qtxtBU10.Text = Preset.BulkTagsValue("BU10")
            'LocationCodeField
            PAY833.qtxtLG1.Text = Preset.BulkTagsValue("LG1")
            PAY833.qtxtLG2.Text = Preset.BulkTagsValue("LG2")
            PAY833.qtxtLG3.Text = Preset.BulkTagsValue("LG3")
            PAY833.qtxtLG4.Text = Preset.BulkTagsValue("LG4")
            PAY833.qtxtLG5.Text = Preset.BulkTagsValue("LG5")
            PAY833.qtxtLG6.Text = Preset.BulkTagsValue("LG6")
            PAY833.qtxtLG7.Text = Preset.BulkTagsValue("LG7")
            PAY833.qtxtLG8.Text = Preset.BulkTagsValue("LG8")
            PAY833.qtxtLG9.Text = Preset.BulkTagsValue("LG9")
            PAY833.qtxtLG10.Text = Preset.BulkTagsValue("LG10")
            'PayCode Fields
            PAY833.qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1")
            PAY833.qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2")
            PAY833.qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3")
            PAY833.qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4")
            PAY833.qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5")
            PAY833.qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6")
            PAY833.qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7")
            PAY833.qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8")
            PAY833.qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9")
            ' The tenth pay-code box reads key "PayCode0", and the tenth control-group, pay-type
            ' and SSN-district entries below use "CtrlGrp0", "PayType0" and "SSNDist0". In
            ' contrast, BU10, LG10, PayLoc10 and SSN10 end in "10". Any code that saves these
            ' presets must use exactly these key names for the values to come back.
            PAY833.qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0")
            'Control Group Filter Fields
            PAY833.qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrlGrp1")
            PAY833.qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrlGrp2")
            PAY833.qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrlGrp3")
            PAY833.qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrlGrp4")
            PAY833.qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrlGrp5")
            PAY833.qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrlGrp6")
            PAY833.qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrlGrp7")
            PAY833.qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrlGrp8")
            PAY833.qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrlGrp9")
            PAY833.qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrlGrp0")
            'PayType Filter Fields
            PAY833.qtxtPayType1.Text = Preset.BulkTagsValue("PayType1")
            PAY833.qtxtPayType2.Text = Preset.BulkTagsValue("PayType2")
            PAY833.qtxtPayType3.Text = Preset.BulkTagsValue("PayType3")
            PAY833.qtxtPayType4.Text = Preset.BulkTagsValue("PayType4")
            PAY833.qtxtPayType5.Text = Preset.BulkTagsValue("PayType5")
            PAY833.qtxtPayType6.Text = Preset.BulkTagsValue("PayType6")
            PAY833.qtxtPayType7.Text = Preset.BulkTagsValue("PayType7")
            PAY833.qtxtPayType8.Text = Preset.BulkTagsValue("PayType8")
            PAY833.qtxtPayType9.Text = Preset.BulkTagsValue("PayType9")
            PAY833.qtxtPayType10.Text = Preset.BulkTagsValue("PayType0")
            'Pay Loc Filter Fields
            PAY833.qtxtPayLocation1.Text = Preset.BulkTagsValue("PayLoc1")
            PAY833.qtxtPayLocation2.Text = Preset.BulkTagsValue("PayLoc2")
            PAY833.qtxtPayLocation3.Text = Preset.BulkTagsValue("PayLoc3")
            PAY833.qtxtPayLocation4.Text = Preset.BulkTagsValue("PayLoc4")
            PAY833.qtxtPayLocation5.Text = Preset.BulkTagsValue("PayLoc5")
            PAY833.qtxtPayLocation6.Text = Preset.BulkTagsValue("PayLoc6")
            PAY833.qtxtPayLocation7.Text = Preset.BulkTagsValue("PayLoc7")
            PAY833.qtxtPayLocation8.Text = Preset.BulkTagsValue("PayLoc8")
            PAY833.qtxtPayLocation9.Text = Preset.BulkTagsValue("PayLoc9")
            PAY833.qtxtPayLocation10.Text = Preset.BulkTagsValue("PayLoc10")
            ' The ten SSN district combos are filled through the same helper as the main district
            ' combo, each with its own numbered key.
            SetDistrictCombo(PAY833.qcmbSSNDi1, "SSNDist1")
            SetDistrictCombo(PAY833.qcmbSSNDi2, "SSNDist2")
            SetDistrictCombo(PAY833.qcmbSSNDi3, "SSNDist3")
            SetDistrictCombo(PAY833.qcmbSSNDi4, "SSNDist4")
            SetDistrictCombo(PAY833.qcmbSSNDi5, "SSNDist5")
            SetDistrictCombo(PAY833.qcmbSSNDi6, "SSNDist6")
            SetDistrictCombo(PAY833.qcmbSSNDi7, "SSNDist7")
            SetDistrictCombo(PAY833.qcmbSSNDi8, "SSNDist8")
            SetDistrictCombo(PAY833.qcmbSSNDi9, "SSNDist9")
            SetDistrictCombo(PAY833.qcmbSSNDi10, "SSNDist0")
            ' The ten SSN masked boxes pair by number with the SSN district combos above; their
            ' text is assigned directly with no conversion or Try.
            PAY833.mskSSN1.Text = Preset.BulkTagsValue("SSN1")
            PAY833.mskSSN2.Text = Preset.BulkTagsValue("SSN2")
            PAY833.mskSSN3.Text = Preset.BulkTagsValue("SSN3")
            PAY833.mskSSN4.Text = Preset.BulkTagsValue("SSN4")
            PAY833.mskSSN5.Text = Preset.BulkTagsValue("SSN5")
            PAY833.mskSSN6.Text = Preset.BulkTagsValue("SSN6")
            PAY833.mskSSN7.Text = Preset.BulkTagsValue("SSN7")
            PAY833.mskSSN8.Text = Preset.BulkTagsValue("SSN8")
            PAY833.mskSSN9.Text = Preset.BulkTagsValue("SSN9")
            PAY833.mskSSN10.Text = Preset.BulkTagsValue("SSN10")
        End If


    End Sub

    ''' <summary>
    ''' Loads the district, title and year for PAY835; the year is copied as plain text with no
    ''' validation.
    ''' </summary>
    Private Sub RetrievePay835()

        If Preset.GetBulkTags(PresetSystem, "PAY835", "00", "0001") = True Then

            SetDistrictCombo(PAY835.qcmbDistrict, "Dist")
            'Report Title
            PAY835.qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title")
            PAY835.qtxtYear.Text = Preset.BulkTagsValue("Year")

        End If


    End Sub

    ''' <summary>
    ''' Uses the same three keys as RetrievePay835 but reads the PAY836 preset into the PAY836
    ''' controls.
    ''' </summary>
    Private Sub RetrievePay836()

        If Preset.GetBulkTags(PresetSystem, "PAY836", "00", "0001") = True Then

            SetDistrictCombo(PAY836.qcmbDistrict, "Dist")
            'Report Title
            PAY836.qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title")
            PAY836.qtxtYear.Text = Preset.BulkTagsValue("Year")
        End If


    End Sub

    Private Sub RetrievePay910()

        If Preset.GetBulkTags(PresetSystem, "PAY910", "00", "0001") = True Then
            ' None of the assignments in this block is wrapped in Try. If CBool cannot convert the
            ' InclTerm text, the exception leaves the method before either multi-value list is
            ' filled.
            With PAY910
                'Year
                .qtxtYear.Text = Preset.BulkTagsValue("Year")
                'Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                'Sort Option
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort")
                'Report Update
                .qcmbReportUpdate.SelectedValue = Preset.BulkTagsValue("Update")
                'Include Temporary/Seasonal Assignments
                .qchkIncludeTerm.Checked = CBool(Preset.BulkTagsValue("InclTerm"))
                ' New String(10) creates eleven slots, indexes 0 to 10. The loops below fill only
                ' 0 to 9, so index 10 is passed to SetValues as Nothing.
                Dim lstBulk As String() = New String(10) {}
                Dim intCount As Integer
                For intCount = 0 To 9
                    ' Keys are built from the loop counter plus one: intCount 0 gives "SS1" and
                    ' intCount 9 gives "SS10". The trailing empty string adds nothing to the key.
                    lstBulk(intCount) = Preset.BulkTagsValue("SS" & (intCount + 1).ToString & "")
                Next
                .UcMFSalarySchedule1.SetValues(lstBulk)
                ' The same array is reused for the bonus codes. Slots 0 to 9 are all overwritten
                ' with "BC1" to "BC10" values before the second SetValues call, so the bonus list
                ' receives no salary-schedule values.
                For intCount = 0 To 9
                    lstBulk(intCount) = Preset.BulkTagsValue("BC" & (intCount + 1).ToString & "")
                Next
                .UcMFBonusCode1.SetValues(lstBulk)
            End With
        End If


    End Sub

    Private Sub RetrieveCRD132()

        If Preset.GetBulkTags(PresetSystem, "CRD132", "00", "0001") = True Then

            ' The preset is stored under the name CRD132, but its values go into the controls of
            ' the CRD132XD form.
            SetDistrictCombo(CRD132XD.qcmbDistrict, "Dist")
            'Report Title
            CRD132XD.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")

            CRD132XD.qtxtMonth.Text = Preset.BulkTagsValue("Month")

            CRD132XD.qtxtRetCode.Text = Preset.BulkTagsValue("RetCode")

        End If


    End Sub

    Private Sub RetrievePYXRETYM()

        ' Year and month are copied as raw text into PYXRETYM, with no district or title.
        If Preset.GetBulkTags(PresetSystem, "PYXRETYM", "00", "0001") = True Then

            'Year
            PYXRETYM.qtxtYear.Text = Preset.BulkTagsValue("Year")

            PYXRETYM.qtxtMonth.Text = Preset.BulkTagsValue("Month")
        End If


    End Sub


    Private Sub RetrievePYCFTD()

        If Preset.GetBulkTags(PresetSystem, "PYCFTD", "00", "0001") = True Then

            With PYCFTD

                SetDistrictCombo(.qcmbDistrict, "Dist")
                ''Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ''Date From
                ''Date To
                Try
                    ' As in PAY833, both dates share one Try: a DateFrom that CDate cannot convert
                    ' also skips DateTo.
                    .qdateDateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom"))
                    .qdateDateTo.Value = CDate(Preset.BulkTagsValue("DateTo"))
                Catch ex As Exception
                End Try
                ''Summary / Detail
                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Mode")
                ' Include Termination
                Try
                    ' CBool accepts text such as "True", "False" or a number; any other text
                    ' throws, and the Try leaves the check box unchanged.
                    .qchckBxTerm.Checked = CBool(Preset.BulkTagsValue("Term"))
                Catch ex As Exception
                End Try
            End With
        End If


    End Sub


    Private Sub RetrievePDR100()

        If Preset.GetBulkTags(PresetSystem, "PDR100", "00", "0001") = True Then


            With PDR100
                ' The server data type decides which helper loads the district combo. The value
                ' "QDBI" selects SetDistrictComboQDBI, and any other value uses SetDistrictCombo.
                If _MySocketProxy.ServerDataType <> "QDBI" Then
                    SetDistrictCombo(.qcmbDistrict, "Dist")
                Else
                    SetDistrictComboQDBI(.qcmbDistrict, "Dist")
                End If
                ''Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ''Summary / Detail
                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Mode")
            End With
        End If


    End Sub


    Private Sub RetrievePAY580()

        ' Only the report title is kept in this preset.
        If Preset.GetBulkTags(PresetSystem, "PAY580", "00", "0001") = True Then
            ''Report Title
            PAY580.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")

        End If


    End Sub

    Private Sub RetrievePYC010()

        If Preset.GetBulkTags(PresetSystem, "PYC010", "00", "0001") = True Then
            ''Report Title
            With PYC010
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' The sort combo is chosen by value rather than by index, so the stored text must
                ' match one of the combo's item values.
                .qcmbBxSort.SelectedValue = Preset.BulkTagsValue("Sort")
            End With
        End If


    End Sub

    Private Sub RetrievePL0600()

        If Preset.GetBulkTags(PresetSystem, "PL0600", "00", "0001") = True Then

            With PL0600
                'Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                '' Run 
                .qcboRun.SelectedValue = Preset.BulkTagsValue("Mode")
                ''Date From
                .qdateDateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom"))
                ' Neither date conversion here is guarded. A value CDate cannot parse throws out
                ' of the method, and the pay-schedule list below is never filled.
                .qdateDateTo.Value = CDate(Preset.BulkTagsValue("DateTo"))
                ' Eleven slots again; only "PS1" to "PS10" are read into indexes 0 to 9, and index
                ' 10 stays Nothing.
                Dim lstBulk As String() = New String(10) {}
                Dim intCount As Integer
                For intCount = 0 To 9
                    lstBulk(intCount) = Preset.BulkTagsValue("PS" & (intCount + 1).ToString & "")
                Next
                .UcMFPaySchedules1.SetValues(lstBulk)

            End With
        End If

    End Sub

    Private Sub RetrievePRD100()

        If Preset.GetBulkTags(PresetSystem, "PRD100", "00", "0001") = True Then

            With PRD100
                ' Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' Sort option
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                ' The system-ID list is filled from keys "ID1" to "ID10" in the same way as the
                ' other multi-value lists.
                Dim lstBulk As String() = New String(10) {}
                Dim intCount As Integer
                For intCount = 0 To 9
                    lstBulk(intCount) = Preset.BulkTagsValue("ID" & (intCount + 1).ToString & "")
                Next
                .UcMFSystemID1.SetValues(lstBulk)

            End With
        End If

    End Sub

    Private Sub RetrievePRD110()

        If Preset.GetBulkTags(PresetSystem, "PRD110", "00", "0001") = True Then

            ' The PRD110 preset values are written into the PRD100 controls, the same ones
            ' RetrievePRD100 fills.
            With PRD100
                ' Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' Sort option
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                Dim lstBulk As String() = New String(10) {}
                Dim intCount As Integer
                For intCount = 0 To 9
                    lstBulk(intCount) = Preset.BulkTagsValue("ID" & (intCount + 1).ToString & "")
                Next
                .UcMFSystemID1.SetValues(lstBulk)

            End With
        End If

    End Sub

    Private Sub RetrievePRD120()

        If Preset.GetBulkTags(PresetSystem, "PRD120", "00", "0001") = True Then

            ' The PRD120 preset is also written into the PRD100 controls, with the same title,
            ' sort and ID keys.
            With PRD100
                ' Report Title
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' Sort option
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                Dim lstBulk As String() = New String(10) {}
                Dim intCount As Integer
                For intCount = 0 To 9
                    lstBulk(intCount) = Preset.BulkTagsValue("ID" & (intCount + 1).ToString & "")
                Next
                .UcMFSystemID1.SetValues(lstBulk)

            End With
        End If

    End Sub

    Private Sub RetrievePE0910()
        'PE0910



        If Preset.GetBulkTags(PresetSystem, "PE0910", "00", "0001") = True Then

            ' The posting date is converted without a Try and before the district is set. If CDate
            ' cannot parse the "Date" value, the district combo keeps its current selection.
            With PE0910
                'Report Selection 
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                'Report Options
                'Mode 
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode")
                'Year
                .qtxtYear.Text = Preset.BulkTagsValue("Year")
                'Post Description
                .qtxtPostDesc.Text = Preset.BulkTagsValue("PostDesc")
                'Posting Date
                .qdatePostingDate.Value = CDate(Preset.BulkTagsValue("Date"))
                'Select on District
                SetDistrictCombo(.qcmbDistrict, "Dist")
            End With

        End If

    End Sub

    Public Sub RetrievePAY652()
        ' The preset name is "PAY652CY", not the form name, so presets saved under "PAY652" alone
        ' are not found here.
        If Preset.GetBulkTags(PresetSystem, "PAY652CY", "00", "0001") = True Then

            With PAY652
                'Select Report
                .qcmbSelectEmp.SelectedValue = Preset.BulkTagsValue("Select")
                'Date From / Date To
                .qdateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom"))
                ' Both date conversions are unguarded. If either one fails, the MM, YY and history
                ' ID boxes after it are not filled.
                .qdateTo.Value = CDate(Preset.BulkTagsValue("DateTo"))
                .qtxtMM.Text = Preset.BulkTagsValue("MM")
                .qtxtYY.Text = Preset.BulkTagsValue("YY")
                ' The history ID text comes from the key "ID", the same key name the PRD lists use
                ' with a number appended.
                .qtxtHistoryIDDigit.Text = Preset.BulkTagsValue("ID")


            End With
        End If

    End Sub

End Class
