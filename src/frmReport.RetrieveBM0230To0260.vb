' Restores saved report options into the controls of four report panels, BM0230 through BM0260,
' one method per panel. Each method calls Preset.GetBulkTags with its panel code plus "00" and
' "0001", and reads tags through Preset.BulkTagsValue only when that call returns True, so a False
' result leaves every control on that panel untouched. Text fields take the stored string
' directly. Combo indexes and dates are converted with CInt or CDate inside Try blocks with empty
' Catch blocks, so a bad or out-of-range value keeps the control's previous value instead of
' stopping the rest of the load.
Partial Public Class frmReport
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Loads the BM0230 panel: title, sort, business units, benefit statuses, Section 125 and Cobra
	''' choices, flags, plans and levels, start date, plan-detail choice, package codes and levels,
	''' and the primary choice.
	''' </summary>
	Private Sub RetrieveBM0230()
		With BM0230
			' The whole body depends on this call succeeding, and the same three key parts are
			' used for every panel except the panel code. Every BulkTagsValue call in the block
			' passes an empty default.
			If Preset.GetBulkTags(PresetSystem, "BM0230", "00", "0001") Then
				.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
				' CInt of an empty or non-numeric string throws, and so does setting SelectedIndex
				' past the item count. For example, a stored "2" selects the third item, but only
				' if the combo holds at least three items. Otherwise the empty Catch keeps the
				' current selection.
				Try
					.qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
				Catch ex As Exception
				End Try
				' Text assignments are not guarded and overwrite whatever the box held, including
				' with the empty default.
				.qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
				.qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
				.qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
				.qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
				.qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
				.qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
				.qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
				.qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
				.qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
				.qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
				' Each index-typed tag has its own Try, so one bad value does not skip the fields
				' that follow it.
				Try
					.qcmbSection125.SelectedIndex = CInt(Preset.BulkTagsValue("Sect125", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbCobra.SelectedIndex = CInt(Preset.BulkTagsValue("Cobra", ""))
				Catch ex As Exception
				End Try
				.qtxtMFlag.Text = Preset.BulkTagsValue("MFlag", "")
				.qtxtDFlag.Text = Preset.BulkTagsValue("DFlag", "")
				.qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
				.qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
				.qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
				.qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
				.qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
				.qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
				.qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
				.qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
				.qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
				.qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")
				' CDate parses the stored string, and a value that cannot be converted or is
				' rejected by the control leaves qdateStart unchanged.
				Try
					.qdateStart.Value = CDate(Preset.BulkTagsValue("DateStrt", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbPkgPlanDetail.SelectedIndex = CInt(Preset.BulkTagsValue("PlanDtl", ""))
				Catch ex As Exception
				End Try
				.qtxtPackageCode1.Text = Preset.BulkTagsValue("PkgCode1", "")
				.qtxtPackageCode2.Text = Preset.BulkTagsValue("PkgCode2", "")
				.qtxtPackageCode3.Text = Preset.BulkTagsValue("PkgCode3", "")
				.qtxtPackageCode4.Text = Preset.BulkTagsValue("PkgCode4", "")
				.qtxtPackageCode5.Text = Preset.BulkTagsValue("PkgCode5", "")
				.qtxtPackageLevel1.Text = Preset.BulkTagsValue("PkgLvl1", "")
				.qtxtPackageLevel2.Text = Preset.BulkTagsValue("PkgLvl2", "")
				.qtxtPackageLevel3.Text = Preset.BulkTagsValue("PkgLvl3", "")
				.qtxtPackageLevel4.Text = Preset.BulkTagsValue("PkgLvl4", "")
				.qtxtPackageLevel5.Text = Preset.BulkTagsValue("PkgLvl5", "")
				Try
					.qcmbPrimary.SelectedIndex = CInt(Preset.BulkTagsValue("Primary", ""))
				Catch ex As Exception
				End Try
			End If
		End With
	End Sub
	''' <summary>
	''' Loads the BM0240 panel. It shares several tag names with BM0230, such as Title, Sort, BU,
	''' BS, Plan and Level, but adds RC, vendor, posted and plan-range fields. It reads its dates
	''' under DateFrom and DateTo rather than DateStrt.
	''' </summary>
	Private Sub RetrieveBM0240()
		With BM0240
			If Preset.GetBulkTags(PresetSystem, "BM0240", "00", "0001") Then
				.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
				Try
					.qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
				Catch ex As Exception
				End Try
				.qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
				.qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
				.qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
				.qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
				.qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
				.qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
				.qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
				.qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
				.qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
				.qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
				.qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
				.qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
				.qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
				.qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
				.qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
				.qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")
				.qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")
				.qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")
				.qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")
				.qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")
				' Posted is an index like Sort, so it gets the same guarded CInt conversion.
				Try
					.qcmbPosted.SelectedIndex = CInt(Preset.BulkTagsValue("Posted", ""))
				Catch ex As Exception
				End Try
				.qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
				.qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
				.qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
				.qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
				.qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
				' PlanFrom and PlanTo are read as plain text, unlike the two plan dates below.
				.qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
				.qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
				.qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
				.qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
				.qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
				.qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
				.qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")

				' Both dates share one Try. If DateFrom fails, DateTo is never applied. If
				' DateFrom succeeds and DateTo fails, the first date stays set and the second
				' keeps its old value.
				Try
					.qdtpPlanDate1.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
					.qdtpPlanDate2.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
				Catch ex As Exception
				End Try
			End If
		End With
	End Sub
	''' <summary>
	''' Loads the BM0250 panel, which has no sort combo. It reads only the title, business units, RC
	''' codes and the print-comments choice.
	''' </summary>
	Private Sub RetrieveBM0250()
		With BM0250
			If Preset.GetBulkTags(PresetSystem, "BM0250", "00", "0001") Then
				.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
				.qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
				.qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
				.qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
				.qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
				.qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
				.qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
				.qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
				.qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
				.qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
				.qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
				' The Comment tag is converted to an index. A missing value makes CInt throw, and
				' the previous selection stays.
				Try
					.qcmbPrintComments.SelectedIndex = CInt(Preset.BulkTagsValue("Comment", ""))
				Catch ex As Exception
				End Try
			End If
		End With
	End Sub
	''' <summary>
	''' Loads the BM0260 panel, which carries the widest set of fields here. It includes the sort
	''' and active choices, a birth-date range, and the same benefit, vendor, plan and level groups
	''' as the other panels, plus twenty SSN entries.
	''' </summary>
	Private Sub RetrieveBM0260()
		With BM0260
			If Preset.GetBulkTags(PresetSystem, "BM0260", "00", "0001") Then
				.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
				Try
					.qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbActive.SelectedIndex = CInt(Preset.BulkTagsValue("Active", ""))
				Catch ex As Exception
				End Try

				' As in BM0240, the birth-date pair is applied in order under one Try, so a bad
				' BDStart also skips BDEnd.
				Try
					.qdateBirthStart.Value = CDate(Preset.BulkTagsValue("BDStart", ""))
					.qdateBirthEnd.Value = CDate(Preset.BulkTagsValue("BDEnd", ""))
				Catch ex As Exception
				End Try
				.qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
				.qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
				.qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
				.qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
				.qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
				.qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
				.qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
				.qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
				.qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
				.qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
				' Package codes on this panel are read under PC1 to PC5, while BM0230 stores them
				' under PkgCode1 to PkgCode5. Tag names must match per panel and cannot be copied
				' across.
				.qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
				.qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
				.qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
				.qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
				.qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
				.qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
				.qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
				.qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
				.qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
				.qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
				.qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")
				.qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")
				.qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")
				.qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")
				.qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")
				' The four index tags, Sect125, Cobra, Primary and Posted, are guarded separately,
				' so each falls back on its own.
				Try
					.qcmbSection125.SelectedIndex = CInt(Preset.BulkTagsValue("Sect125", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbCobra.SelectedIndex = CInt(Preset.BulkTagsValue("Cobra", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbPrimary.SelectedIndex = CInt(Preset.BulkTagsValue("Primary", ""))
				Catch ex As Exception
				End Try
				Try
					.qcmbPosted.SelectedIndex = CInt(Preset.BulkTagsValue("Posted", ""))
				Catch ex As Exception
				End Try
				.qtxtMFlag.Text = Preset.BulkTagsValue("MFlag", "")
				.qtxtDFlag.Text = Preset.BulkTagsValue("DFlag", "")
				.qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
				.qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
				.qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
				.qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
				.qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
				.qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
				.qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
				.qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
				.qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
				.qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
				.qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
				.qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")
				' The twenty SSN slots map one-to-one to keys SSN1 to SSN20. Each masked box
				' receives the stored text directly, with no conversion or Try.
				.mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
				.mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
				.mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
				.mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
				.mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
				.mskSSN6.Text = Preset.BulkTagsValue("SSN6", "")
				.mskSSN7.Text = Preset.BulkTagsValue("SSN7", "")
				.mskSSN8.Text = Preset.BulkTagsValue("SSN8", "")
				.mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")
				.mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")
				.mskSSN11.Text = Preset.BulkTagsValue("SSN11", "")
				.mskSSN12.Text = Preset.BulkTagsValue("SSN12", "")
				.mskSSN13.Text = Preset.BulkTagsValue("SSN13", "")
				.mskSSN14.Text = Preset.BulkTagsValue("SSN14", "")
				.mskSSN15.Text = Preset.BulkTagsValue("SSN15", "")
				.mskSSN16.Text = Preset.BulkTagsValue("SSN16", "")
				.mskSSN17.Text = Preset.BulkTagsValue("SSN17", "")
				.mskSSN18.Text = Preset.BulkTagsValue("SSN18", "")
				.mskSSN19.Text = Preset.BulkTagsValue("SSN19", "")
				.mskSSN20.Text = Preset.BulkTagsValue("SSN20", "")
			End If
		End With
	End Sub
End Class
