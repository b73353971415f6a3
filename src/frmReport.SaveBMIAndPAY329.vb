' Captures the option settings shown on several report panels of frmReport and stores each set as
' a named preset. Each Save method reads the controls of one panel inside a With block and passes
' every setting to Preset.AddBulkTagValue as a tag name and a string. It then calls
' Preset.SaveBulkTags once, with PresetSystem, a report key and the fixed pair "00" and "0001". In
' every method the tags are added first and SaveBulkTags comes last. Combo boxes are recorded by
' selected index, selected value or a two-character item prefix, text boxes by their text, and
' dates by DateOnScreen converted to a string. SaveAPY330 alone reads the form's selTree to choose
' between two report keys.
Imports RalviDor.Declarations
Imports TELTANORSystem.Database
Imports TELTANORTouchUpBase.TELTANORSharedDatabase
Imports TELTANORSystem.GUI.Controls
Imports MenuStripEx

Partial Public Class frmReport
	Inherits System.Windows.Forms.Form

	Public Sub SaveBMI010()
		' Combo settings on this panel are stored as SelectedIndex text, so a saved "2" means the
		' third entry of that list.
		With BMI010
			Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
			Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Mode", .qcbMode.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cycle1", .qcbInvCycle1.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cycle2", .qcbInvCycle2.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cycle3", .qcbInvCycle3.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cycle4", .qcbInvCycle4.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cycle5", .qcbInvCycle5.SelectedIndex.ToString, False)
            ' Month1, Year1 and Month2 come from the boxes qtbMonthYear1, qtbMonthYear2 and
            ' qtbMonthYear3 in that order, so tag names and box numbers do not line up one for
            ' one; keep this pairing when changing either side.
            Preset.AddBulkTagValue("Month1", .qtbMonthYear1.Text, False)
            Preset.AddBulkTagValue("Year1", .qtbMonthYear2.Text, False)
            Preset.AddBulkTagValue("Month2", .qtbMonthYear3.Text, False)
            ' The InvDate tag takes its value from the qdateBirthStart control, stored as whatever
            ' DateOnScreen.ToString yields.
            Preset.AddBulkTagValue("InvDate", .qdateBirthStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Dept", .qcbDept.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Opt", .qcbProcessOption.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
			Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
			Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
			Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
			Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
			Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
			Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
			Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
			Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
			Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
			Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
			Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
			Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
			Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
			Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
			Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
			Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
			Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
			Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
			Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
			Preset.AddBulkTagValue("PL1", .qtxtPackageLevel1.Text, False)
			Preset.AddBulkTagValue("PL2", .qtxtPackageLevel2.Text, False)
			Preset.AddBulkTagValue("PL3", .qtxtPackageLevel3.Text, False)
			Preset.AddBulkTagValue("PL4", .qtxtPackageLevel4.Text, False)
			Preset.AddBulkTagValue("PL5", .qtxtPackageLevel5.Text, False)
			Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
			Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
			Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
			Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
			Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
			Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
			Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
			Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
			Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
			Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
			Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
			Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
			Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False)
			Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False)
			Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False)
			Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False)
			Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False)
			Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Select", .qcbSelect.SelectedIndex.ToString, False)
			' The twenty masked SSN boxes are stored as SSN1 to SSN20 exactly as their Text reads,
			' so every box adds one tag, filled or not.
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			Preset.AddBulkTagValue("SSN6", .mskSSN6.Text, False)
			Preset.AddBulkTagValue("SSN7", .mskSSN7.Text, False)
			Preset.AddBulkTagValue("SSN8", .mskSSN8.Text, False)
			Preset.AddBulkTagValue("SSN9", .mskSSN9.Text, False)
			Preset.AddBulkTagValue("SSN10", .mskSSN10.Text, False)
			Preset.AddBulkTagValue("SSN11", .mskSSN11.Text, False)
			Preset.AddBulkTagValue("SSN12", .mskSSN12.Text, False)
			Preset.AddBulkTagValue("SSN13", .mskSSN13.Text, False)
			Preset.AddBulkTagValue("SSN14", .mskSSN14.Text, False)
			Preset.AddBulkTagValue("SSN15", .mskSSN15.Text, False)
			Preset.AddBulkTagValue("SSN16", .mskSSN16.Text, False)
			Preset.AddBulkTagValue("SSN17", .mskSSN17.Text, False)
			Preset.AddBulkTagValue("SSN18", .mskSSN18.Text, False)
			Preset.AddBulkTagValue("SSN19", .mskSSN19.Text, False)
			Preset.AddBulkTagValue("SSN20", .mskSSN20.Text, False)
			' The set is written only after all the tags above have been added, under the key
			' BMI010 with the same "00" and "0001" arguments that every method here passes.
			Preset.SaveBulkTags(PresetSystem, "BMI010", "00", "0001")
		End With
	End Sub

	''' <summary>
	''' BMI020 shares the BU, RC, BS, Sect125, Primary, Cobra and SSN tag names with BMI010 but
	''' passes its own key, BMI020, to SaveBulkTags.
	''' </summary>
	Public Sub SaveBMI020()
		With BMI020
			Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
			Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("RptOnly", .qcbReportOnly.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
			Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            ' The credit account control contributes two separate tags, its AcctTitle and its
            ' Text.
            Preset.AddBulkTagValue("CATitle", .qacCreditAccount.AcctTitle, False)
            Preset.AddBulkTagValue("CAText", .qacCreditAccount.Text, False)
            Preset.AddBulkTagValue("CustType", .qcbCustormerType.SelectedIndex.ToString, False)
            ' Check boxes are stored as Checked.ToString, which for a Boolean gives "True" or
            ' "False" rather than an index.
            Preset.AddBulkTagValue("Stmt", .qcbStatement.Checked.ToString, False)
            Preset.AddBulkTagValue("Tax", .qcbTaxable.Checked.ToString, False)
            Preset.AddBulkTagValue("Terms", .qcbTerms.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("TaxID", .qcbTaxID.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("SSN6", .mskSSN6.Text, False)
            Preset.AddBulkTagValue("SSN7", .mskSSN7.Text, False)
            Preset.AddBulkTagValue("SSN8", .mskSSN8.Text, False)
            Preset.AddBulkTagValue("SSN9", .mskSSN9.Text, False)
            Preset.AddBulkTagValue("SSN10", .mskSSN10.Text, False)
            Preset.AddBulkTagValue("SSN11", .mskSSN11.Text, False)
            Preset.AddBulkTagValue("SSN12", .mskSSN12.Text, False)
            Preset.AddBulkTagValue("SSN13", .mskSSN13.Text, False)
            Preset.AddBulkTagValue("SSN14", .mskSSN14.Text, False)
            Preset.AddBulkTagValue("SSN15", .mskSSN15.Text, False)
            Preset.AddBulkTagValue("SSN16", .mskSSN16.Text, False)
            Preset.AddBulkTagValue("SSN17", .mskSSN17.Text, False)
            Preset.AddBulkTagValue("SSN18", .mskSSN18.Text, False)
            Preset.AddBulkTagValue("SSN19", .mskSSN19.Text, False)
            Preset.AddBulkTagValue("SSN20", .mskSSN20.Text, False)
            Preset.SaveBulkTags(PresetSystem, "BMI020", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' BMI100 stores the title, sort and list type plus the same five-slot BU, RC, benefit status,
    ''' plan, level and vendor groups as BMI010, under the key BMI100.
    ''' </summary>
    Public Sub SaveBMI100()
        With BMI100
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("ListType", .qcmbListType.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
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
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False)
            Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False)
            Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False)
            Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False)
            Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False)
            Preset.SaveBulkTags(PresetSystem, "BMI100", "00", "0001")
        End With
    End Sub

	''' <summary>
	''' PAY329 mixes three combo encodings: a two-character item prefix for districts, SelectedValue
	''' for the include, detail and date options, and SelectedIndex for the SSN mask.
	''' </summary>
	Public Sub SavePAY329()
		With PAY329
			Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
			' The district is stored as the first two characters of the selected item's text, so
			' an item reading "07 ..." saves "07". The selected item's text must have at least two
			' characters; a shorter text makes Substring throw, which stops the method before
			' SaveBulkTags.
			Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
			' SelectedValue must not be Nothing here; calling ToString on Nothing raises an
			' exception and stops the save.
			Preset.AddBulkTagValue("IncCanc", .qcmbIncludeCancelled.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("DtlLvl", .qcmbDetailLevel.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("HistFrom", .qtxtHistoryFrom.Text, False)
			Preset.AddBulkTagValue("HistTo", .qtxtHistoryTo.Text, False)
			Preset.AddBulkTagValue("IntDate", .qcmbInterpretDate.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("FileMn", .qtxtFileMnemonic.Text, False)
			Dim i As Integer
			Dim j As Integer
			' The grid is saved as a fixed block of 16 by 7 cells, 112 tags in all. Each tag name
			' joins i and j, each padded to two digits, so i = 3 and j = 5 gives "File0305". Note
			' that the outer index i is passed second to GetCellValue.
			For i = 0 To 15
				For j = 0 To 6
					' Any exception while reading or converting a cell, such as a cell whose value
					' is Nothing, is caught and the tag is stored as an empty string. This way all
					' 112 File tags are always added and one unreadable cell does not stop the
					' save.
					Try
						' Cell text is upper-cased before storing, so mixed-case entries are saved
						' in capitals.
						Preset.AddBulkTagValue("File" + i.ToString.PadLeft(2, "0"c) + j.ToString.PadLeft(2, "0"c), .qgrdFiles.GetCellValue(j, i).ToString.ToUpper, False)
					Catch ex As Exception
						Preset.AddBulkTagValue("File" + i.ToString.PadLeft(2, "0"c) + j.ToString.PadLeft(2, "0"c), "", False)
					End Try
				Next
			Next
			Preset.AddBulkTagValue("IncTran", .qcmbIncludeTransfers.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)

			' The five SSN district combos follow the same two-character prefix rule and the same
			' precondition as the main district above.
			Preset.AddBulkTagValue("Dist1", .qcmbSSNDi1.Items(.qcmbSSNDi1.SelectedIndex).ToString.Substring(0, 2), False)
			Preset.AddBulkTagValue("Dist2", .qcmbSSNDi2.Items(.qcmbSSNDi2.SelectedIndex).ToString.Substring(0, 2), False)
			Preset.AddBulkTagValue("Dist3", .qcmbSSNDi3.Items(.qcmbSSNDi3.SelectedIndex).ToString.Substring(0, 2), False)
			Preset.AddBulkTagValue("Dist4", .qcmbSSNDi4.Items(.qcmbSSNDi4.SelectedIndex).ToString.Substring(0, 2), False)
			Preset.AddBulkTagValue("Dist5", .qcmbSSNDi5.Items(.qcmbSSNDi5.SelectedIndex).ToString.Substring(0, 2), False)
			' This panel has only five SSN boxes, saved as SSN1 to SSN5.
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			Preset.SaveBulkTags(PresetSystem, "PAY329", "00", "0001")
		End With
	End Sub

	''' <summary>
	''' The APY330 panel serves two reports: its three tags are added first, then selTree picks the
	''' report key they are saved under.
	''' </summary>
	Public Sub SaveAPY330()
		With APY330
			Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
			Preset.AddBulkTagValue("Date", .qdatePostingDate.DateOnScreen.ToString, False)
			Preset.AddBulkTagValue("File", .qtxtBxFile.Text, False)

            ' Only the exact strings "apy330" and "apy331" lead to a save; any other selTree value
            ' adds the three tags but never calls SaveBulkTags.
            If selTree = "apy330" Then
                Preset.SaveBulkTags(PresetSystem, "APY330", "00", "0001")
            ElseIf selTree = "apy331" Then
                Preset.SaveBulkTags(PresetSystem, "APY331", "00", "0001")
            End If
		End With
	End Sub

	''' <summary>
	''' PAY652 saves under the key PAY652CY rather than PAY652 and stores no Title tag. Its first
	''' tag comes from SelectedValue, so a combo with no value throws before any tag is added.
	''' </summary>
	Public Sub SavePAY652()
		With PAY652
			Preset.AddBulkTagValue("Select", .qcmbSelectEmp.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
			Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
			' Month and year are kept as the raw text of two separate boxes, not parsed into a
			' date.
			Preset.AddBulkTagValue("MM", .qtxtMM.Text, False)
			Preset.AddBulkTagValue("YY", .qtxtYY.Text, False)
			Preset.AddBulkTagValue("ID", .qtxtHistoryIDDigit.Text, False)
			Preset.SaveBulkTags(PresetSystem, "PAY652CY", "00", "0001")
		End With
	End Sub

	''' <summary>
	''' PL0620 saves under the key PL0620. Mode and Seq use SelectedValue and, as in PAY329, need a
	''' value that is not Nothing.
	''' </summary>
	Public Sub SavePL0620()
		With PL0620
			Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
			Preset.AddBulkTagValue("Mode", .qcmbRunMode.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("Year", .qtxtFiscalYear.Text, False)
			Preset.AddBulkTagValue("Date", .qdtpEndDate.DateOnScreen.ToString, False)
			Preset.AddBulkTagValue("Seq", .qcmbSequence.SelectedValue.ToString, False)
			Preset.AddBulkTagValue("PayNum", .qtxtPayrollNumber.Text, False)
			' The tag named SSN holds the SSN mask combo's selected index, not an SSN; PAY329
			' stores the same kind of setting under SSNMask.
			Preset.AddBulkTagValue("SSN", .qcmbBxSsnMask.SelectedIndex.ToString, False)
			Preset.SaveBulkTags(PresetSystem, "PL0620", "00", "0001")
		End With
	End Sub

End Class
