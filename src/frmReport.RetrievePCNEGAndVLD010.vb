' Loads saved preset values into the input controls of four report screens (PCN510EG, PCN610EG,
' PCN900EG and VLD010). Each routine calls Preset.GetBulkTags once for its own tag set, keyed by
' PresetSystem, the screen name and the fixed codes "00" and "0001". Only when that call returns
' True does it read single tags through Preset.BulkTagsValue and copy them into the matching
' controls. Text fields take the stored string as is. List selections and the date are converted
' first, each inside its own Try block, so one bad value leaves only that control unchanged and
' the remaining fields still load.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form
#Region "Retrieve @PresetTags"

    ''' <summary>
    ''' Restores the PCN510EG screen, which has the widest set of fields here: title, first SSN,
    ''' year, four list selections, an effective date, a name range, and ten contract types, ten pay
    ''' codes, ten control groups and five SSNs.
    ''' </summary>
    Private Sub RetrievePCN510EG()
        With PCN510EG
            ' When no preset set is found (False), the whole block is skipped and every control
            ' keeps whatever it already showed, so a missing preset never clears the screen.
            If Preset.GetBulkTags(PresetSystem, "PCN510EG", "00", "0001") Then
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .mskFirstSSN.Text = Preset.BulkTagsValue("FirstSSN", "")
                .qtxtYear.Text = Preset.BulkTagsValue("Year", "")
                ' Each converted value gets its own Try so that one bad tag cannot abort the
                ' remaining assignments.
                Try
                    ' CInt turns the stored text into a list position, so "2" selects the third
                    ' item. An empty or non-numeric value makes CInt throw, and an index past the
                    ' last item makes SelectedIndex throw. Either is swallowed and the previous
                    ' selection stays. "-1" is accepted and leaves no item selected.
                    .qcboRequest.SelectedIndex = CInt(Preset.BulkTagsValue("Request", ""))
                Catch ex As Exception
                End Try
                ' The date is converted with CDate, which parses using the current culture. A
                ' value stored under one culture may fail to parse under another, in which case
                ' the control keeps its current date.
                Try
                    ' If either the conversion or the assignment to Value throws, the exception is
                    ' discarded without any message to the user.
                    .qdatEffective.Value = CDate(Preset.BulkTagsValue("EffDate", ""))
                Catch ex As Exception
                End Try
                ' The sort, balance, locked and loaded lists below follow the same
                ' convert-then-select pattern, each with its own fallback of keeping the current
                ' selection.
                Try
                    .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("SortOpt", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcboBalanceSel.SelectedIndex = CInt(Preset.BulkTagsValue("BalSel", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcboLockedSel.SelectedIndex = CInt(Preset.BulkTagsValue("LockSel", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcboLoadedSel.SelectedIndex = CInt(Preset.BulkTagsValue("LoadSel", ""))
                Catch ex As Exception
                End Try
                ' The plain text fields need no conversion and cannot fail here, so they are
                ' assigned outside any Try. A stored value is shown exactly as saved, with no
                ' trimming or validation.
                .qtxtNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
                .qtxtNameTo.Text = Preset.BulkTagsValue("NameTo", "")
                .qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
                .qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
                .qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
                .qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
                .qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
                .qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
                .qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
                .qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
                .qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
                .qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")
                ' Pay codes follow the same numbered pattern as the contract types: tag suffix n
                ' fills box n. Compare the last line of this group before changing any tag name.
                .qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
                .qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
                .qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
                .qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
                .qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")
                .qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
                .qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
                .qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
                .qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
                .qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
                .qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
                .qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
                .qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
                .qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
                .qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")
                ' The five SSN entries are filled from tags SSN1 to SSN5 in order. Any format
                ' checking is left to the controls themselves.
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores the PCN610EG screen with a smaller field set than PCN510EG: no request, effective
    ''' date, locked or loaded selections, but an added next-pay field. The tag names it shares with
    ''' PCN510EG are identical, though they are read from this screen's own preset set.
    ''' </summary>
    Private Sub RetrievePCN610EG()
        With PCN610EG
            ' The same fixed codes are passed as for the other screens; only the screen name picks
            ' a different stored set.
            If Preset.GetBulkTags(PresetSystem, "PCN610EG", "00", "0001") Then
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtxtYear.Text = Preset.BulkTagsValue("Year", "")
                .mskFirstSSN.Text = Preset.BulkTagsValue("FirstSSN", "")
                ' The sort and balance selections use the same conversion and silent fallback as
                ' in PCN510EG. For example, a stored "1" selects the second item.
                Try
                    .qcboSort.SelectedIndex = CInt(Preset.BulkTagsValue("SortOpt", ""))
                Catch ex As Exception
                End Try
                ' The next-pay value is copied as plain text, so no numeric check happens while
                ' loading.
                .qtxtNextPay.Text = Preset.BulkTagsValue("NextPay", "")
                Try
                    .qcboBalanceSel.SelectedIndex = CInt(Preset.BulkTagsValue("BalSel", ""))
                Catch ex As Exception
                End Try
                .qtxtNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
                .qtxtNameTo.Text = Preset.BulkTagsValue("NameTo", "")
                .qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
                .qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
                .qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
                .qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
                .qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
                .qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
                .qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
                .qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
                .qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
                .qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")
                .qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
                .qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
                .qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
                .qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
                .qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")
                .qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
                .qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
                .qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
                .qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
                .qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
                .qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
                .qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
                .qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
                .qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
                .qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores the PCN900EG screen. It has a title, a year and one list selection, plus the same
    ''' contract-type, pay-code, control-group and SSN fields as the other PCN screens. It has no
    ''' name range or first-SSN field.
    ''' </summary>
    Private Sub RetrievePCN900EG()
        With PCN900EG
            If Preset.GetBulkTags(PresetSystem, "PCN900EG", "00", "0001") Then
                .qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtxtYear.Text = Preset.BulkTagsValue("Year", "")
                Try
                    ' qcboRun is filled from the tag SortOpt, the same tag name the other screens
                    ' use for their sort list, converted and guarded the same way.
                    .qcboRun.SelectedIndex = CInt(Preset.BulkTagsValue("SortOpt", ""))
                Catch ex As Exception
                End Try
                .qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
                .qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
                .qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
                .qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
                .qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
                .qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
                .qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
                .qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
                .qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
                .qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")
                .qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
                .qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
                .qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
                .qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
                .qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")
                .qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
                .qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
                .qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
                .qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
                .qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
                .qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
                .qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
                .qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
                .qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
                .qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores the VLD010 screen. Its tags differ from the PCN screens: a history file name, three
    ''' list selections, a processing month and year, eleven cycle/month/year rows, a title and a
    ''' deduction range.
    ''' </summary>
    Private Sub RetrieveVLD010()
        With VLD010
            If Preset.GetBulkTags(PresetSystem, "VLD010", "00", "0001") Then
                ' The history file name is copied as text. Nothing here checks that the file
                ' exists.
                .qtxtPYHistFile.Text = Preset.BulkTagsValue("PYHist", "")
                ' The three list selections each convert their tag with CInt and fall back to the
                ' current selection on failure, as in the other routines. For example, an empty
                ' stored value leaves the list as it was.
                Try
                    .qcmbLoadEmployeeVD.SelectedIndex = CInt(Preset.BulkTagsValue("EmpeVD", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcmbLoadEmployerVD.SelectedIndex = CInt(Preset.BulkTagsValue("EmprVD", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcbmLoadStatDed.SelectedIndex = CInt(Preset.BulkTagsValue("LoadSD", ""))
                Catch ex As Exception
                End Try
                ' The processing month and year are loaded as text, not as numbers, so a value
                ' such as "13" is shown unchanged.
                .qtxtProcMonth.Text = Preset.BulkTagsValue("ProcMnth", "")
                .qtxtProcYear.Text = Preset.BulkTagsValue("ProcYear", "")
                ' The cycle/month/year rows are keyed B, then 0 through 9. Row k reads CycleK, MoK
                ' and YearK, giving eleven rows and thirty-three text boxes.
                .qtxtCycleB.Text = Preset.BulkTagsValue("CycleB", "")
                .qtxtMoB.Text = Preset.BulkTagsValue("MoB", "")
                .qtxtYearB.Text = Preset.BulkTagsValue("YearB", "")
                .qtxtCycle0.Text = Preset.BulkTagsValue("Cycle0", "")
                .qtxtMo0.Text = Preset.BulkTagsValue("Mo0", "")
                .qtxtYear0.Text = Preset.BulkTagsValue("Year0", "")
                .qtxtCycle1.Text = Preset.BulkTagsValue("Cycle1", "")
                .qtxtMo1.Text = Preset.BulkTagsValue("Mo1", "")
                .qtxtYear1.Text = Preset.BulkTagsValue("Year1", "")
                .qtxtCycle2.Text = Preset.BulkTagsValue("Cycle2", "")
                .qtxtMo2.Text = Preset.BulkTagsValue("Mo2", "")
                .qtxtYear2.Text = Preset.BulkTagsValue("Year2", "")
                .qtxtCycle3.Text = Preset.BulkTagsValue("Cycle3", "")
                .qtxtMo3.Text = Preset.BulkTagsValue("Mo3", "")
                .qtxtYear3.Text = Preset.BulkTagsValue("Year3", "")
                .qtxtCycle4.Text = Preset.BulkTagsValue("Cycle4", "")
                .qtxtMo4.Text = Preset.BulkTagsValue("Mo4", "")
                .qtxtYear4.Text = Preset.BulkTagsValue("Year4", "")
                .qtxtCycle5.Text = Preset.BulkTagsValue("Cycle5", "")
                .qtxtMo5.Text = Preset.BulkTagsValue("Mo5", "")
                .qtxtYear5.Text = Preset.BulkTagsValue("Year5", "")
                .qtxtCycle6.Text = Preset.BulkTagsValue("Cycle6", "")
                .qtxtMo6.Text = Preset.BulkTagsValue("Mo6", "")
                .qtxtYear6.Text = Preset.BulkTagsValue("Year6", "")
                .qtxtCycle7.Text = Preset.BulkTagsValue("Cycle7", "")
                .qtxtMo7.Text = Preset.BulkTagsValue("Mo7", "")
                .qtxtYear7.Text = Preset.BulkTagsValue("Year7", "")
                .qtxtCycle8.Text = Preset.BulkTagsValue("Cycle8", "")
                .qtxtMo8.Text = Preset.BulkTagsValue("Mo8", "")
                .qtxtYear8.Text = Preset.BulkTagsValue("Year8", "")
                .qtxtCycle9.Text = Preset.BulkTagsValue("Cycle9", "")
                .qtxtMo9.Text = Preset.BulkTagsValue("Mo9", "")
                .qtxtYear9.Text = Preset.BulkTagsValue("Year9", "")
                ' Here the Title tag fills qtxtBxRpTitle rather than a qtxtReportTitle box, so the
                ' same tag name feeds a differently named control.
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' The deduction range is loaded as two independent text values. Nothing here
                ' checks that the start comes before the end.
                .qtxtDedProcFrom.Text = Preset.BulkTagsValue("DedFrom", "")
                .qtxtDedProcTo.Text = Preset.BulkTagsValue("DedTo", "")
            End If
        End With
    End Sub

#End Region


End Class
