' Gathers the current on-screen settings of several report parameter forms (PAYHEAMR, BMGAFI,
' PAYGCCSC, PAYGCC, ABT990, ABT920 and ABT910) and stores them as named presets. Each Save method
' first queues tag/value pairs with Preset.AddBulkTagValue and then persists them with a single
' Preset.SaveBulkTags call under PresetSystem, a key, "00" and "0001". The key is selTree in upper
' case for the PAY forms and BMGAFI, and a fixed report name for the ABT forms. BMGAFI saves only
' the tab that is currently selected, and adds a suffix from T1 to T4 to the key so each tab keeps
' its own preset. Dates are stored as DateOnScreen.ToString, check states as "True" or "False",
' and some combo boxes as SelectedValue, SelectedItem, Text or SelectedIndex, depending on the
' form.
Partial Public Class frmReport
  Inherits Form

  ''' <summary>
  ''' Stores the header fields and then up to six codes from each of the four benefit class
  ''' controls. A code equal to "00" gets no tag at all, so on reload that slot has no stored value.
  ''' </summary>
  Private Sub SavePAYHEAMR()

    With PAYHEAMR
      Preset.AddBulkTagValue("FY", .qtxtFiscalYear.Text, False)
      Preset.AddBulkTagValue("File", .qtxtFileVersion.Text, False)
      Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateCtrl", .qdateControlDate.DateOnScreen.ToString, False)

      ' The 11-element array is replaced by whatever GetValues returns. The loops read only
      ' indices 0 to 5, so each returned array needs at least six entries, or the indexing throws.
      Dim s(10) As String

      '         for each pin cobol contribution code
      s = .benclassContribution.GetValues(True)
      ' The tag number is the index plus one. For example, if GetValues returns "01", "00", "07"
      ' in its first three slots, this loop adds Contr1=01 and Contr3=07 and skips Contr2.
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Contr" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassCost.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Cost" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassInsurance.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Ins" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassShare.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Share" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next

      ' The key has no suffix, which is the same form used by SavePAYGCCSC and SavePAYGCC. These
      ' presets therefore stay apart only because selTree differs between them.
      Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")

    End With
  End Sub

  ''' <summary>
  ''' Saves the parameters of the selected tab only. Tabs are matched by Name, so if the selected
  ''' tab matches none of the four cases, nothing is queued or saved.
  ''' </summary>
  Private Sub SaveBMGAFI()
    With BMGAFI

      Dim strTabName As String = .tabctrlMain.SelectedTab.Name

      Select Case strTabName
        Case .tabFilePrep.Name
          Preset.AddBulkTagValue("RB01Check", .rbBMOE01.Checked.ToString, False)
          Preset.AddBulkTagValue("RB02Check", .rbBMOE02.Checked.ToString, False)
          Preset.AddBulkTagValue("RB03Check", .rbBMOE03.Checked.ToString, False)
          Preset.AddBulkTagValue("RB04Check", .rbBM0405.Checked.ToString, False)
          ' The file prep tab uses suffix T1. BM0400 uses T2, BM0401 uses T3 and the dependent
          ' update tab uses T4, so tags with the same name, such as Title or Mode, never overwrite
          ' each other across tabs.
          Preset.SaveBulkTags(PresetSystem, selTree.ToUpper & "T1", "00", "0001")
        Case .tabctrlBM0400.Name
          SaveBMGAFIBM0400()
        Case .tabctrlBM0401.Name
          SaveBMGAFIBM0401()
        Case .tabctrlDependentUpdate.Name
          SaveBMGAFIBM0410()
      End Select

    End With

  End Sub

  'Save Report Parameters for BMGAMFidelity Dependent Update
  Private Function SaveBMGAFIBM0410() As String
    ' Mode is stored from SelectedValue and SSNMask from SelectedItem. Both combo boxes must have
    ' a selection when this runs, or ToString throws.
    With BMGAFI

      Preset.AddBulkTagValue("Title", .qtxtBxRpTitle2.Text, False)
      Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask2.SelectedItem.ToString, False)
      Preset.AddBulkTagValue("EndDate", .qdtpEndDate.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)

      Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper & "T4", "00", "0001")

    End With

    ' The result is always an empty string, and SaveBMGAFI ignores it.
    Return ("")

  End Function

  'Save Report Parameters for BMGAMFidelity Deduction Update
  Private Function SaveBMGAFIBM0401() As String
    ' Reads the controls with a "2" suffix on this tab. It writes the same tag names as
    ' SaveBMGAFIBM0400 except DctDate and PkgCode, which are left out here. The T3 key keeps these
    ' tags apart from the T2 set.
    With BMGAFI

      Preset.AddBulkTagValue("Title", .qtxtBxRpTitle3.Text, False)
      Preset.AddBulkTagValue("Mode", .qcmbRunMode2.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask3.SelectedItem.ToString, False)
      Preset.AddBulkTagValue("ElDate", .qdateElection2.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("PostDate", .qdatePlanPost2.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("PkgRule", .qcmbRulesFlag2.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("AmtRule", .qcmbAmountRule2.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Sec125", .qcmbSection1252.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Primary", .qcmbPrimary2.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Cobra", .qcmbCobra2.SelectedValue.ToString, False)

      Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper & "T3", "00", "0001")

    End With

    Return ("")

  End Function

  'Save Report Parameters for BMGAMFidelity Dependent Prep
  Private Function SaveBMGAFIBM0400() As String
    ' Each combo box read by SelectedValue or SelectedItem must have a selection, or ToString
    ' throws.
    With BMGAFI
      Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
      Preset.AddBulkTagValue("Mode", .qcmbRunMode.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedItem.ToString, False)
      Preset.AddBulkTagValue("ElDate", .qdateElection.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("PostDate", .qdatePlanPost.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DctDate", .qdateDeactivate.DateOnScreen.ToString, False)

      Dim s(10) As String

      ' Only the first value returned by the package code control is stored as PkgCode. Any
      ' further values are not saved.
      s = .UcMFPackageCode1.GetValues(True)
      Preset.AddBulkTagValue("PkgCode", s(0).ToString, False)

      Preset.AddBulkTagValue("PkgRule", .qcmbRulesFlag.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("AmtRule", .qcmbAmountRule.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Sec125", .qcmbSection125.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedValue.ToString, False)
      Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedValue.ToString, False)

      Call Preset.SaveBulkTags(PresetSystem, selTree.ToUpper & "T2", "00", "0001")

    End With

    Return ("")

  End Function

  'Save Report Parameters for PAYGCCSC
  Private Sub SavePAYGCCSC()
    ' Matches SavePAYHEAMR apart from the added SSNMask tag. SSNMask is read from the combo box
    ' Text instead of SelectedItem, so it does not need a selected item.
    With PAYGCCSC
      Preset.AddBulkTagValue("FY", .qtxtFiscalYear.Text, False)
      Preset.AddBulkTagValue("File", .qtxtFileVersion.Text, False)
      Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateCtrl", .qdateControlDate.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.Text, False)


      Dim s(10) As String

      '         for each pin cobol contribution code
      s = .benclassContribution.GetValues(True)
      ' Same rule as in SavePAYHEAMR: slot i becomes tag number i+1, and "00" codes are left out.
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Contr" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassCost.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Cost" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassInsurance.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Ins" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassShare.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Share" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next


      ' The key is selTree in upper case with no suffix, the same form SavePAYHEAMR and SavePAYGCC
      ' use.
      Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")

    End With
  End Sub
  'Save Report Paramerers For PAYGCC
  Private Sub SavePAYGCC()
    ' Same tags as SavePAYGCCSC plus the Incl flag, which holds the check state of
    ' qchkIncludeExtRefDist as "True" or "False".
    With PAYGCC
      Preset.AddBulkTagValue("FY", .qtxtFiscalYear.Text, False)
      Preset.AddBulkTagValue("File", .qtxtFileVersion.Text, False)
      Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("DateCtrl", .qdateControlDate.DateOnScreen.ToString, False)
      Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.Text, False)


      Dim s(10) As String

      ' for each pin cobol contribution code
      s = .benclassContribution.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Contr" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassCost.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Cost" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassInsurance.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Ins" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      s = .benclassShare.GetValues(True)
      For i As Integer = 0 To 5
        If s(i).ToString <> "00" Then
          Preset.AddBulkTagValue("Share" & (i + 1).ToString, s(i).ToString, False)
        End If
      Next
      'Boolean Value on include external plans
      Preset.AddBulkTagValue("Incl", .qchkIncludeExtRefDist.Checked.ToString, False)
      ' Incl is queued last, just before the save, so it is stored in the same SaveBulkTags call
      ' as the other tags.
      Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End With
  End Sub

  Private Sub SaveABT990()

    With ABT990

      ' Stores only the first two characters of the selected district item's text; for example, an
      ' item "05 North" is stored as "05". This needs a selection, because SelectedIndex -1 makes
      ' Item throw, and an item text of at least two characters, or Substring throws.
      Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items.Item(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)

      ' Maps qtxtLeaveGrp1 to qtxtLeaveGrp20 to tags LG1 to LG20 by number. For example, i = 7
      ' reads qtxtLeaveGrp7 and stores its text as LG7.
      For i As Integer = 1 To 20

        Dim conName As String = "qtxtLeaveGrp" & i.ToString
        ' Controls.Item looks only at direct children of ABT990 by name. qtxtLeaveGrp1 to
        ' qtxtLeaveGrp20 must all exist there as TELTANORTextBox, or the lookup or the Text read
        ' below fails.
        Dim textControl As TELTANORSystem.GUI.Controls.TELTANORTextBox = .Controls.Item(conName)

        Preset.AddBulkTagValue("LG" & i.ToString, textControl.Text, False)

      Next i

      Preset.AddBulkTagValue("Update", .qcmbUpdate.SelectedValue.ToString, False)

      Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)

      Preset.AddBulkTagValue("DateStrt", .qdateStart.DateOnScreen.ToString, False)

      Preset.AddBulkTagValue("DateEnd", .qdateEnd.DateOnScreen.ToString, False)

      ' The key is the fixed name "ABT990" rather than selTree, so this preset does not depend on
      ' which tree node is selected.
      Preset.SaveBulkTags(PresetSystem, "ABT990", "00", "0001")

    End With

  End Sub 'End Sub Save Report in ABT990

  Private Sub SaveAbt920()

    'MID - 73314 (IdentID 165)
    'ABT920 - Save add preset to parameters

    Preset.AddBulkTagValue("Title", ABT920.qtxtBxRpTitle.Text, False)
    ' Report, Detail and Sort store the SelectedIndex as text, so an empty selection is saved as
    ' "-1". Restoring a preset then depends on the combo boxes keeping the same item order.
    Preset.AddBulkTagValue("Report", ABT920.qcmbBxReport.SelectedIndex.ToString, False)
    Preset.AddBulkTagValue("Detail", ABT920.qcmbBxDetail.SelectedIndex.ToString, False)
    Preset.AddBulkTagValue("Sort", ABT920.qcmbBxSort.SelectedIndex.ToString, False)
    Preset.AddBulkTagValue("ResetDt", ABT920.qdtpResetDate.DateOnScreen.ToString, False)
    Preset.AddBulkTagValue("CtrlDate", ABT920.qdtpControlDate.DateOnScreen.ToString, False)
    ' Each option button is stored as its own True or False tag, not as a single chosen code, so
    ' all three reset-code states are saved.
    Preset.AddBulkTagValue("ChkCdM", ABT920.qrdBttnResetCodeM.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkCdE", ABT920.qrdBttnResetCodeE.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkCdB", ABT920.qrdBttnResetCodeB.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkTerm", ABT920.qchckBxTerm.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkCrteN", ABT920.qrdBttnCreateN.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkCrteY", ABT920.qrdBttnCreateY.Checked.ToString, False)
    Preset.AddBulkTagValue("DelDate", ABT920.qdtpDeleteDate.DateOnScreen.ToString, False)
    ' Text boxes qtxtBx0 to qtxtBx19 are written one by one as tags Bx0 to Bx19, twenty in all.
    Preset.AddBulkTagValue("Bx0", ABT920.qtxtBx0.Text, False)
    Preset.AddBulkTagValue("Bx1", ABT920.qtxtBx1.Text, False)
    Preset.AddBulkTagValue("Bx2", ABT920.qtxtBx2.Text, False)
    Preset.AddBulkTagValue("Bx3", ABT920.qtxtBx3.Text, False)
    Preset.AddBulkTagValue("Bx4", ABT920.qtxtBx4.Text, False)
    Preset.AddBulkTagValue("Bx5", ABT920.qtxtBx5.Text, False)
    Preset.AddBulkTagValue("Bx6", ABT920.qtxtBx6.Text, False)
    Preset.AddBulkTagValue("Bx7", ABT920.qtxtBx7.Text, False)
    Preset.AddBulkTagValue("Bx8", ABT920.qtxtBx8.Text, False)
    Preset.AddBulkTagValue("Bx9", ABT920.qtxtBx9.Text, False)
    Preset.AddBulkTagValue("Bx10", ABT920.qtxtBx10.Text, False)
    Preset.AddBulkTagValue("Bx11", ABT920.qtxtBx11.Text, False)
    Preset.AddBulkTagValue("Bx12", ABT920.qtxtBx12.Text, False)
    Preset.AddBulkTagValue("Bx13", ABT920.qtxtBx13.Text, False)
    Preset.AddBulkTagValue("Bx14", ABT920.qtxtBx14.Text, False)
    Preset.AddBulkTagValue("Bx15", ABT920.qtxtBx15.Text, False)
    Preset.AddBulkTagValue("Bx16", ABT920.qtxtBx16.Text, False)
    Preset.AddBulkTagValue("Bx17", ABT920.qtxtBx17.Text, False)
    Preset.AddBulkTagValue("Bx18", ABT920.qtxtBx18.Text, False)
    Preset.AddBulkTagValue("Bx19", ABT920.qtxtBx19.Text, False)
    Preset.AddBulkTagValue("ChkIncl", ABT920.qrdBttnInclude.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkExcl", ABT920.qrdBttnExclude.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkAll", ABT920.qrdBttnAll.Checked.ToString, False)


    ' The key is the fixed name "ABT920".
    Preset.SaveBulkTags(PresetSystem, "ABT920", "00", "0001")

  End Sub

  Private Sub SaveAbt910()

    'MID - 73314 (IdentID 166)
    'ABT910 - Save add preset to parameters

    Preset.AddBulkTagValue("Title", ABT910.qtxtBxRpTitle.Text, False)
    ' The N and Y option buttons are stored separately as True or False, as in SaveAbt920.
    Preset.AddBulkTagValue("ChkBttnN", ABT910.qrdBttnN.Checked.ToString, False)
    Preset.AddBulkTagValue("ChkBttnY", ABT910.qrdBttnY.Checked.ToString, False)
    ' Current and New store the SelectedIndex as text, so "-1" means no selection, and reloading
    ' depends on the item order.
    Preset.AddBulkTagValue("Current", ABT910.qcmbBxCurrent.SelectedIndex.ToString, False)
    Preset.AddBulkTagValue("New", ABT910.qcmbBxNew.SelectedIndex.ToString, False)
    ' The ten map text boxes qtxtBxMap0 to qtxtBxMap9 become tags Map0 to Map9.
    Preset.AddBulkTagValue("Map0", ABT910.qtxtBxMap0.Text, False)
    Preset.AddBulkTagValue("Map1", ABT910.qtxtBxMap1.Text, False)
    Preset.AddBulkTagValue("Map2", ABT910.qtxtBxMap2.Text, False)
    Preset.AddBulkTagValue("Map3", ABT910.qtxtBxMap3.Text, False)
    Preset.AddBulkTagValue("Map4", ABT910.qtxtBxMap4.Text, False)
    Preset.AddBulkTagValue("Map5", ABT910.qtxtBxMap5.Text, False)
    Preset.AddBulkTagValue("Map6", ABT910.qtxtBxMap6.Text, False)
    Preset.AddBulkTagValue("Map7", ABT910.qtxtBxMap7.Text, False)
    Preset.AddBulkTagValue("Map8", ABT910.qtxtBxMap8.Text, False)
    Preset.AddBulkTagValue("Map9", ABT910.qtxtBxMap9.Text, False)

    ' The key is the fixed name "ABT910".
    Preset.SaveBulkTags(PresetSystem, "ABT910", "00", "0001")

  End Sub

End Class
