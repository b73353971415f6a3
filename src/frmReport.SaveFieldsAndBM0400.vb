' Saves a report screen's settings in two ways. Most methods are per-report Save routines: each
' reads the controls of one embedded report panel, passes one named string per setting to
' Preset.AddBulkTagValue, and then calls Preset.SaveBulkTags once under a report key, so every tag
' must be added before that final call. SaveFieldsNewWay and RetrieveFieldsNewWay instead store
' values by position. Saving walks a panel's controls, through tab containers, into an array given
' to frmMain.SaveData. Retrieval walks the same order and reads frmMain.RetrieveData by the same
' index. Because the index is the only link between a saved value and its control, ProcessField
' and RetrieveField must count the same control types in the same order.
Imports QSSNETShared.Declarations
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ValidateChildren runs before any value is read so that edits still pending in the panel's
    ''' controls are validated first. Its Boolean result is not checked, so the save goes ahead
    ''' whatever validation reports.
    ''' </summary>
    Sub SaveSBFUPL()
        With Me.SBFUPL
            ValidateChildren()
            Dim THESE(10) As String
            ' GetValues(True) returns a new array that replaces the 11-slot one from the Dim. Only
            ' element 0 is saved, so an empty result would make THESE(0) throw
            ' IndexOutOfRangeException.
            THESE = .UcMFBatch1.GetValues(True)
            Preset.AddBulkTagValue("Batch", THESE(0), False)
            THESE = .UcMFTranCode1.GetValues(True)
            Preset.AddBulkTagValue("TranCode", THESE(0), False)
            Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
            ' SelectedValue must not be Nothing. A combo with no selected value makes .ToString
            ' throw a NullReferenceException before SaveBulkTags is reached.
            Preset.AddBulkTagValue("Format", .qcmbLoadOption.SelectedValue.ToString, False)
            ' The storage key is the current selTree value upper-cased. The BM saves below pass a
            ' fixed report name instead.
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Follows the same validate, add tags, then save sequence as SaveSBFUPL, and it uses the same
    ''' upper-cased selTree key.
    ''' </summary>
    Sub SavePYB400()
        With Me.PYB400
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Year", .txtFiscalYear.Text, False)
            Preset.AddBulkTagValue("Load", .qcmbLoadOption.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("PaySched", .qcmbPaySchedule.SelectedValue.ToString, False)
            ' Checked.ToString stores the literal text "True" or "False".
            Preset.AddBulkTagValue("W4SDP", .qchkUseW4.Checked.ToString, False)

            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Flattens a panel's input controls into a positional array. Tab containers are opened four
    ''' levels deep. A text box inside a TabPage inside a TabControl on the panel is reached through
    ''' ctrl, ctrl2 and ctrl3, and ProcessField receives it as ctrl3. SaveCount starts at 0 and
    ''' advances only through ProcessField.
    ''' </summary>
    Sub SaveFieldsNewWay(ByVal IncomingUC As Control)
        ' SaveArray(300) holds 301 slots, indices 0 to 300. A 302nd counted control would make
        ' ProcessField throw IndexOutOfRangeException.
        Dim SaveArray(300) As String, SaveCount As Integer = 0, ctrl As System.Windows.Forms.Control
        Dim ctrl2 As System.Windows.Forms.Control, ctrl3 As System.Windows.Forms.Control, ctrl4 As System.Windows.Forms.Control
        For Each ctrl In IncomingUC.Controls
            If (TypeOf (ctrl) Is TabControl) Or (TypeOf (ctrl) Is TabPage) Then
                For Each ctrl2 In ctrl.Controls
                    If (TypeOf (ctrl2) Is TabControl) Or (TypeOf (ctrl2) Is TabPage) Then
                        For Each ctrl3 In ctrl2.Controls
                            If (TypeOf (ctrl3) Is TabControl) Or (TypeOf (ctrl3) Is TabPage) Then
                                For Each ctrl4 In ctrl3.Controls
                                    If (TypeOf (ctrl4) Is TabControl) Or (TypeOf (ctrl4) Is TabPage) Then
                                        ' At the fifth level every child goes to ProcessField
                                        ' without a container test. A tab container found there
                                        ' matches none of ProcessField's types, so it takes no
                                        ' slot and its children are not saved. RetrieveField stops
                                        ' at the same depth.
                                        For Each ctrl5 As System.Windows.Forms.Control In ctrl4.Controls
                                            ProcessField(ctrl5, SaveArray, SaveCount)
                                        Next
                                    Else
                                        ProcessField(ctrl4, SaveArray, SaveCount)
                                    End If
                                Next
                            Else
                                ProcessField(ctrl3, SaveArray, SaveCount)
                            End If
                        Next
                    Else
                        ProcessField(ctrl2, SaveArray, SaveCount)
                    End If
                Next
            Else
                ProcessField(ctrl, SaveArray, SaveCount)
            End If
        Next
        ' The whole 301-slot array is passed, and SaveCount is not. Slots past the last counted
        ' control, and slots for check boxes, stay Nothing.
        frmMain.SaveData(SaveArray)
    End Sub
    ''' <summary>
    ''' Stores one slot per counted control and advances the shared index, which is passed ByRef so
    ''' the caller's loops see the new value. TextBox, MaskedTextBox and both combo types store
    ''' their Text. Other control types, such as labels or buttons, take no slot.
    ''' </summary>
    Sub ProcessField(ByVal ControlIN As Control, ByRef SaveFields() As String, ByRef SaveFieldCount As Integer)
        If TypeOf (ControlIN) Is TextBox Then
            SaveFields(SaveFieldCount) = ControlIN.Text
            SaveFieldCount += 1
        ElseIf TypeOf (ControlIN) Is CheckBox Then
            ' A check box advances the index without writing, so its slot stays Nothing. Counting
            ' it keeps later positions aligned with RetrieveField, which also skips a slot for
            ' check boxes.
            SaveFieldCount += 1
        ElseIf TypeOf (ControlIN) Is MaskedTextBox Then
            SaveFields(SaveFieldCount) = ControlIN.Text
            SaveFieldCount += 1
        ElseIf TypeOf (ControlIN) Is TELTANORSystem.GUI.Controls.TELTANORComboBox Then
            SaveFields(SaveFieldCount) = ControlIN.Text
            SaveFieldCount += 1
        ElseIf TypeOf (ControlIN) Is ComboBox Then
            SaveFields(SaveFieldCount) = ControlIN.Text
            SaveFieldCount += 1
        End If
    End Sub

    ''' <summary>
    ''' Restores values saved by SaveFieldsNewWay by walking the panel in the same order.
    ''' RetrieveCount starts at 0, like SaveCount. If a counted control is added, removed or retyped
    ''' between a save and a retrieve, every later text box reads its neighbour's value.
    ''' </summary>
    Sub RetrieveFieldsNewWay(ByVal IncomingUC As Control)
        Dim RetrieveCount As Integer = 0
        ' Tab containers are searched to the same depth as in SaveFieldsNewWay.
        For Each ctrl As System.Windows.Forms.Control In IncomingUC.Controls
            RetrieveField(ctrl, RetrieveCount, 1)
        Next
    End Sub
    ''' <summary>
    ''' Depth starts at 1 for the panel's direct children. Containers at depths 1 to 4 are opened,
    ''' and a tab container at depth 5 falls through the type tests without taking a slot. This
    ''' mirrors the four nested loops in SaveFieldsNewWay.
    ''' </summary>
    Private Sub RetrieveField(ByVal ctrl As Control, ByRef RetrieveCount As Integer, ByVal Depth As Integer)
        If Depth < 5 AndAlso ((TypeOf (ctrl) Is TabControl) Or (TypeOf (ctrl) Is TabPage)) Then
            For Each child As System.Windows.Forms.Control In ctrl.Controls
                RetrieveField(child, RetrieveCount, Depth + 1)
            Next
        ElseIf TypeOf (ctrl) Is TextBox Then
            ' Only TextBox controls get a value back. RetrieveData() is called again for each text
            ' box, and its result is indexed by the running count. A count past the end of the
            ' returned array throws IndexOutOfRangeException.
            ctrl.Text = frmMain.RetrieveData()(RetrieveCount)
            RetrieveCount += 1
        ElseIf (TypeOf (ctrl) Is CheckBox) Or (TypeOf (ctrl) Is MaskedTextBox) Or _
               (TypeOf (ctrl) Is TELTANORSystem.GUI.Controls.TELTANORComboBox) Or (TypeOf (ctrl) Is ComboBox) Then
            ' These types also take a slot in ProcessField, so the index advances past them.
            RetrieveCount += 1
        End If
    End Sub
    ''' <summary>
    ''' Unlike SaveSBFUPL and SavePYB400, this method does not call ValidateChildren, and it saves
    ''' under the fixed key "BM0400" whatever selTree holds.
    ''' </summary>
    Sub SaveBM0400()
        With Me.BM0400
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            ' The SSN mask uses SelectedItem.ToString rather than SelectedValue, so the item's own
            ' string form is stored. If nothing is selected, SelectedItem is Nothing and the call
            ' throws.
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedItem.ToString, False)
            Preset.AddBulkTagValue("ElDate", .qdtpElectionDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("PostDate", .qdtpPostDate.DateOnScreen.ToString, False)
            Dim THESE(10) As String
            THESE = .UcMFPackageCode1.GetValues(True)
            ' Only element 0 of the package-code control's values is kept, as in SaveSBFUPL.
            Preset.AddBulkTagValue("PkgCode", THESE(0).ToString, False)
            ' Each remaining combo stores its SelectedValue, which must not be Nothing when the
            ' save runs.
            Preset.AddBulkTagValue("PkgRule", .qcmbRulesFlag.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("AmtRule", .qcmbAmountRule.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Sec125", .qcmbSection125.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedValue.ToString, False)


            Preset.SaveBulkTags(PresetSystem, "BM0400", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves five BM0410 settings under the fixed key "BM0410". The end date is stored as
    ''' DateOnScreen.ToString, in whatever text form that value produces.
    ''' </summary>
    Sub SaveBM0410()
        With Me.BM0410
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedItem.ToString, False)
            Preset.AddBulkTagValue("EndDate", .qdtpEndDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)


            Preset.SaveBulkTags(PresetSystem, "BM0410", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' The combos here store SelectedIndex rather than a value, so each saved setting is a position
    ''' in the item list. With no selection the index is -1 and the text "-1" is saved. Reordering
    ''' the combo's items changes what a stored index means.
    ''' </summary>
    Sub SaveBM0800()
        With Me.BM0800
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' If the third sort item is selected, SelectedIndex is 2 and the tag "Sort" gets the
            ' text "2".
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            ' The RC1 to RC5 text boxes are saved only by this method, not by the BM0810 to BM0830
            ' saves.
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("UpdMode", .qcmbUpdateMode.SelectedIndex.ToString, False)
            ' Exit is the only date in this set and is stored through DateOnScreen.ToString, like
            ' the dates in SaveBM0400.
            Preset.AddBulkTagValue("Exit", .qdateExit.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("UpdAge", .qcmbUpdateOnAge.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PL1", .qtxtPackageLevel1.Text, False)
            Preset.AddBulkTagValue("PL2", .qtxtPackageLevel2.Text, False)
            Preset.AddBulkTagValue("PL3", .qtxtPackageLevel3.Text, False)
            Preset.AddBulkTagValue("PL4", .qtxtPackageLevel4.Text, False)
            Preset.AddBulkTagValue("PL5", .qtxtPackageLevel5.Text, False)
            Preset.AddBulkTagValue("AllPlans", .qcmbAllPlans.SelectedIndex.ToString, False)
            ' A checkbox stores "True" or "False", unlike the combos above, which store index
            ' text.
            Preset.AddBulkTagValue("AgesOnly", .qchkUpdatedAgesOnly.Checked.ToString, False)

            ' All tags added above go out in this single SaveBulkTags call under the fixed key
            ' "BM0800".
            Preset.SaveBulkTags(PresetSystem, "BM0800", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Stores the shared BU, PC and BS groups of five, then ten Plan and ten PlanTo text boxes,
    ''' then the run-mode index.
    ''' </summary>
    Sub SaveBM0810()
        With Me.BM0810
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            ' Plan1 to Plan10 and PlanTo1 to PlanTo10 are saved as raw text with no checks.
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("Plan6", .qtxtPlan6.Text, False)
            Preset.AddBulkTagValue("Plan7", .qtxtPlan7.Text, False)
            Preset.AddBulkTagValue("Plan8", .qtxtPlan8.Text, False)
            Preset.AddBulkTagValue("Plan9", .qtxtPlan9.Text, False)
            Preset.AddBulkTagValue("Plan10", .qtxtPlan10.Text, False)
            Preset.AddBulkTagValue("PlanTo1", .qtxtPlanTo1.Text, False)
            Preset.AddBulkTagValue("PlanTo2", .qtxtPlanTo2.Text, False)
            Preset.AddBulkTagValue("PlanTo3", .qtxtPlanTo3.Text, False)
            Preset.AddBulkTagValue("PlanTo4", .qtxtPlanTo4.Text, False)
            Preset.AddBulkTagValue("PlanTo5", .qtxtPlanTo5.Text, False)
            Preset.AddBulkTagValue("PlanTo6", .qtxtPlanTo6.Text, False)
            Preset.AddBulkTagValue("PlanTo7", .qtxtPlanTo7.Text, False)
            Preset.AddBulkTagValue("PlanTo8", .qtxtPlanTo8.Text, False)
            Preset.AddBulkTagValue("PlanTo9", .qtxtPlanTo9.Text, False)
            Preset.AddBulkTagValue("PlanTo10", .qtxtPlanTo10.Text, False)
            ' RunMode stores SelectedIndex text, so "-1" is saved when no run mode is picked.
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)

            Preset.SaveBulkTags(PresetSystem, "BM0810", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Stores the same tags as SaveBM0810 except the PlanTo group, which this panel's save does not
    ''' include.
    ''' </summary>
    Sub SaveBM0820()
        With Me.BM0820
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("Plan6", .qtxtPlan6.Text, False)
            Preset.AddBulkTagValue("Plan7", .qtxtPlan7.Text, False)
            Preset.AddBulkTagValue("Plan8", .qtxtPlan8.Text, False)
            Preset.AddBulkTagValue("Plan9", .qtxtPlan9.Text, False)
            Preset.AddBulkTagValue("Plan10", .qtxtPlan10.Text, False)
            ' As in the other BM saves, the run mode is stored as its list position rather than as
            ' a value.
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)

            Preset.SaveBulkTags(PresetSystem, "BM0820", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Adds exactly the same tag names as SaveBM0810, read from the BM0830 panel. Only the panel
    ''' read and the storage key differ.
    ''' </summary>
    Sub SaveBM0830()
        With Me.BM0830
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("Plan6", .qtxtPlan6.Text, False)
            Preset.AddBulkTagValue("Plan7", .qtxtPlan7.Text, False)
            Preset.AddBulkTagValue("Plan8", .qtxtPlan8.Text, False)
            Preset.AddBulkTagValue("Plan9", .qtxtPlan9.Text, False)
            Preset.AddBulkTagValue("Plan10", .qtxtPlan10.Text, False)
            Preset.AddBulkTagValue("PlanTo1", .qtxtPlanTo1.Text, False)
            Preset.AddBulkTagValue("PlanTo2", .qtxtPlanTo2.Text, False)
            Preset.AddBulkTagValue("PlanTo3", .qtxtPlanTo3.Text, False)
            Preset.AddBulkTagValue("PlanTo4", .qtxtPlanTo4.Text, False)
            Preset.AddBulkTagValue("PlanTo5", .qtxtPlanTo5.Text, False)
            Preset.AddBulkTagValue("PlanTo6", .qtxtPlanTo6.Text, False)
            Preset.AddBulkTagValue("PlanTo7", .qtxtPlanTo7.Text, False)
            Preset.AddBulkTagValue("PlanTo8", .qtxtPlanTo8.Text, False)
            Preset.AddBulkTagValue("PlanTo9", .qtxtPlanTo9.Text, False)
            Preset.AddBulkTagValue("PlanTo10", .qtxtPlanTo10.Text, False)
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)

            ' The fixed key "BM0830" keeps this panel's tags apart from the identically named tags
            ' saved under "BM0810".
            Preset.SaveBulkTags(PresetSystem, "BM0830", "00", "0001")
        End With
    End Sub


End Class
