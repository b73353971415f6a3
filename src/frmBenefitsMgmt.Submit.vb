Partial Class frmBenefitsMgmt
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Copies the selections in the qlstbx list boxes into the criteria text boxes of the open
	''' report screen, then closes. frmReport.selTree picks the report, and that report's retrieve
	''' string picks the criterion. Each list feeds one field by position: qlstbx0 goes to field 1,
	''' qlstbx1 to field 2, and so on, so the order of the calls is what pairs a list with a field.
	''' </summary>
	Private Sub Submit()
		' selTree and retrieve must equal these literals as written. A value that matches no
		' branch fills nothing, and the dialog still closes below.
		If frmReport.selTree = "bm0200" Then
			' The third argument to FillBox follows the kind of code, not the report. Bargaining
			' unit, report, package, benefit status, dependent, pay and job codes pass 2. Plan,
			' level, package level, pay location, control group and deduction codes pass 4. Pay
			' schedules pass 6. A new field of an existing kind should reuse the same value.
			With frmReport.BM0200
				' Only the first If or ElseIf whose literal equals .retrieve runs, so one submit
				' fills one criterion's fields. Inside the With block every leading dot, such as
				' .retrieve and .qtxtBU1, refers to frmReport.BM0200, so copying a branch to
				' another report only needs the With target changed and the field names checked
				' against that screen.
				If .retrieve = "bargaining unit" Then
					' Five-field criteria take the first five lists, qlstbx0 through qlstbx4.
					FillBox(.qtxtBU1, qlstbx0, 2)
					' Each call names its own list and text box, so nothing here skips a later
					' call when an earlier list is empty. What an empty list writes into its field
					' is up to FillBox.
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				' Remove picks its mode from the retrieve values of every report screen it checks,
				' not only the selected one. When none of them holds a fixed-slot value such as
				' "plan code" or "level code", removal shifts codes up. For example, report codes
				' A, B and C in qlstbx0 to qlstbx2 with B removed are packed by Reorder to A and
				' C. Submit then writes A to qtxtRC1 and C to qtxtRC2, and qtxtRC3 is filled from
				' the now empty qlstbx2.
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				' A shift-up removal runs Reorder, which keeps only the last item's text of each
				' non-empty list among qlstbx0 to qlstbx9. A list that held several codes
				' therefore reaches these calls holding one.
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				' Benefit status reads qlstbx0 to qlstbx4 with third argument 2 on every report
				' here that has it.
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				' BM0200's "plan code" is one of the values that put Remove in fixed-slot mode. If
				' plan codes A, B and C sit in qlstbx0 to qlstbx2 and B was qlstbx1's only item,
				' removing B leaves qlstbx1 holding a single " ". C still reaches qtxtPlan3, and
				' qtxtPlan2 gets whatever FillBox makes of that blank.
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					' A range uses only two lists. qlstbx0 supplies the From field and qlstbx1 the
					' To field, so swapping these two calls reverses the range.
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					' "plan range" is not among the values Remove checks. When Remove is in
					' shift-up mode, removing the From code moves the To code up. With A in
					' qlstbx0 and B in qlstbx1, removing A leaves B in qlstbx0, so B goes to
					' qtxtPlanFrom and qtxtPlanTo reads the now empty qlstbx1.
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				' Level code also puts Remove in fixed-slot mode. In that mode the selection
				' handlers of qlstbx0 and qlstbx1 clear the other slots' selections, so one Remove
				' blanks the slot clicked last before this copy runs.
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0210" Then
			' BM0210 has the same criteria as BM0200 except package code, which it does not fill.
			With frmReport.BM0210
				' BM0210's branches use the same literals as BM0200's. Each With block compares
				' only its own screen's retrieve, so a literal renamed on one report screen must
				' be changed in that report's branch here.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				' BM0210's "plan code" and "level code" are also in Remove's fixed-slot checks, so
				' blanked slots reach these calls in their original positions.
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0220" Then
			' BM0220 adds a dependent code criterion to BM0210's set. It is the only criterion in
			' this report that reads all ten lists.
			With frmReport.BM0220
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				' Dependent code appears only on BM0220, and all ten of its fields pass 2.
				ElseIf .retrieve = "dependent code" Then
					FillBox(.qtxtDependentCode1, qlstbx0, 2)
					FillBox(.qtxtDependentCode2, qlstbx1, 2)
					FillBox(.qtxtDependentCode3, qlstbx2, 2)
					FillBox(.qtxtDependentCode4, qlstbx3, 2)
					FillBox(.qtxtDependentCode5, qlstbx4, 2)
					' Dependent codes 6 to 10 read qlstbx5 to qlstbx9, which Reorder packs along
					' with the first five lists. A shift-up removal can therefore move a code from
					' field 6 into field 5.
					FillBox(.qtxtDependentCode6, qlstbx5, 2)
					FillBox(.qtxtDependentCode7, qlstbx6, 2)
					FillBox(.qtxtDependentCode8, qlstbx7, 2)
					FillBox(.qtxtDependentCode9, qlstbx8, 2)
					FillBox(.qtxtDependentCode10, qlstbx9, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0240" Then
			' BM0240, BM0260 and BM0270 share BM0210's set of criteria and field counts.
			With frmReport.BM0240
				' BM0240's branches differ from BM0210's only in the With target. Its plan code
				' and level code values are among Remove's fixed-slot checks as well.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0250" Then
			' BM0250 fills only bargaining unit and report code. Any other retrieve value leaves
			' its fields untouched.
			With frmReport.BM0250
				' Codes left in lists beyond a criterion's field count are not copied. Here,
				' anything in qlstbx5 and above is ignored for both of BM0250's criteria.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				' Report code reads qlstbx0 to qlstbx4 with third argument 2 on every report here
				' that has it.
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				End If
			End With
		ElseIf frmReport.selTree = "bm0260" Then
			With frmReport.BM0260
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0270" Then
			With frmReport.BM0270
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0800" Then
			' Package code and package level code are separate criteria. Package codes pass 2 and
			' package level codes pass 4, although both read qlstbx0 through qlstbx4.
			With frmReport.BM0800
				' Of BM0800's criteria, only package level code is among Remove's fixed-slot
				' values. For bargaining unit, report code, package code and benefit status, the
				' removal mode depends on the other checked screens' retrieve values.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				' Package level codes pass 4, like plan and level codes. Remove checks this value
				' on BM0800, BMI010 and BM0850, but not on BM0230.
				ElseIf .retrieve = "package level code" Then
					FillBox(.qtxtPackageLevel1, qlstbx0, 4)
					FillBox(.qtxtPackageLevel2, qlstbx1, 4)
					FillBox(.qtxtPackageLevel3, qlstbx2, 4)
					FillBox(.qtxtPackageLevel4, qlstbx3, 4)
					FillBox(.qtxtPackageLevel5, qlstbx4, 4)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				End If
			End With
		ElseIf frmReport.selTree = "bm0810" Then
			' BM0810 has no plain "plan code" criterion. Its plan selection is split into "plan
			' code from", which fills qtxtPlan1 to qtxtPlan10, and "plan code new", which fills
			' qtxtPlanTo1 to qtxtPlanTo10. Each is ten separate fields, not a two-field range like
			' "plan range".
			With frmReport.BM0810
				' BM0810 has no report code branch, so a "report code" retrieve on this screen
				' fills nothing before the dialog closes.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				' Remove checks "plan code from" on BM0810. A from-code removal therefore leaves a
				' " " in its slot, and the ten fields stay paired with the ten lists.
				ElseIf .retrieve = "plan code from" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
					' The sixth to tenth fields read qlstbx5 through qlstbx9, so the lists beyond
					' the first five carry selections only for criteria with more than five
					' fields.
					FillBox(.qtxtPlan6, qlstbx5, 4)
					FillBox(.qtxtPlan7, qlstbx6, 4)
					FillBox(.qtxtPlan8, qlstbx7, 4)
					FillBox(.qtxtPlan9, qlstbx8, 4)
					FillBox(.qtxtPlan10, qlstbx9, 4)
				' Both BM0810 plan criteria read the same qlstbx0 to qlstbx9. Because the ElseIf
				' chain runs one branch and the dialog then closes, one submit fills only one of
				' the two ten-field sets.
				ElseIf .retrieve = "plan code new" Then
					FillBox(.qtxtPlanTo1, qlstbx0, 4)
					FillBox(.qtxtPlanTo2, qlstbx1, 4)
					FillBox(.qtxtPlanTo3, qlstbx2, 4)
					FillBox(.qtxtPlanTo4, qlstbx3, 4)
					FillBox(.qtxtPlanTo5, qlstbx4, 4)
					FillBox(.qtxtPlanTo6, qlstbx5, 4)
					FillBox(.qtxtPlanTo7, qlstbx6, 4)
					FillBox(.qtxtPlanTo8, qlstbx7, 4)
					FillBox(.qtxtPlanTo9, qlstbx8, 4)
					FillBox(.qtxtPlanTo10, qlstbx9, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0820" Then
			' BM0820 fills ten plan code fields, where most reports fill five.
			With frmReport.BM0820
				' No BM0820 value is among those Remove checks. Unless another screen's value
				' selects fixed-slot mode, removing a plan code here moves later codes toward
				' qtxtPlan1.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
					' Plan codes 6 to 10 come from qlstbx5 to qlstbx9, all within the range
					' Reorder packs. After a shift-up removal, the filled fields shrink from the
					' end. For example, codes in qlstbx0 to qlstbx6 with one removed end up in
					' qlstbx0 to qlstbx5, filling qtxtPlan1 to qtxtPlan6.
					FillBox(.qtxtPlan6, qlstbx5, 4)
					FillBox(.qtxtPlan7, qlstbx6, 4)
					FillBox(.qtxtPlan8, qlstbx7, 4)
					FillBox(.qtxtPlan9, qlstbx8, 4)
					FillBox(.qtxtPlan10, qlstbx9, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0830" Then
			' BM0830's bargaining unit, package code and benefit status branches match BM0810's in
			' lists, fields and third arguments.
			With frmReport.BM0830
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				' BM0830 uses the same split as BM0810, but its second criterion is named "plan
				' code add" instead of "plan code new". Both fill qtxtPlanTo1 to qtxtPlanTo10, so
				' a rename of either string on the report screen must be matched here.
				ElseIf .retrieve = "plan code from" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
					FillBox(.qtxtPlan6, qlstbx5, 4)
					FillBox(.qtxtPlan7, qlstbx6, 4)
					FillBox(.qtxtPlan8, qlstbx7, 4)
					FillBox(.qtxtPlan9, qlstbx8, 4)
					FillBox(.qtxtPlan10, qlstbx9, 4)
				ElseIf .retrieve = "plan code add" Then
					FillBox(.qtxtPlanTo1, qlstbx0, 4)
					FillBox(.qtxtPlanTo2, qlstbx1, 4)
					FillBox(.qtxtPlanTo3, qlstbx2, 4)
					FillBox(.qtxtPlanTo4, qlstbx3, 4)
					FillBox(.qtxtPlanTo5, qlstbx4, 4)
					FillBox(.qtxtPlanTo6, qlstbx5, 4)
					FillBox(.qtxtPlanTo7, qlstbx6, 4)
					FillBox(.qtxtPlanTo8, qlstbx7, 4)
					FillBox(.qtxtPlanTo9, qlstbx8, 4)
					FillBox(.qtxtPlanTo10, qlstbx9, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0850" Then
			' BM0850 has eight criteria, and none of them reads past qlstbx4.
			With frmReport.BM0850
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				' On BM0850, package level code, plan code and level code are all in Remove's
				' fixed-slot checks. For these three, a removed code leaves a blank in place
				' rather than shifting the rest.
				ElseIf .retrieve = "package level code" Then
					FillBox(.qtxtPackageLevel1, qlstbx0, 4)
					FillBox(.qtxtPackageLevel2, qlstbx1, 4)
					FillBox(.qtxtPackageLevel3, qlstbx2, 4)
					FillBox(.qtxtPackageLevel4, qlstbx3, 4)
					FillBox(.qtxtPackageLevel5, qlstbx4, 4)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0230" Then
			' BM0230 has plan code and level code but neither report code nor plan range.
			With frmReport.BM0230
				' Remove checks BM0230 only for "plan code" and "level code". Removing a package
				' level code here keeps fixed slots only if some other checked screen's value
				' selects that mode.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				ElseIf .retrieve = "package level code" Then
					FillBox(.qtxtPackageLevel1, qlstbx0, 4)
					FillBox(.qtxtPackageLevel2, qlstbx1, 4)
					FillBox(.qtxtPackageLevel3, qlstbx2, 4)
					FillBox(.qtxtPackageLevel4, qlstbx3, 4)
					FillBox(.qtxtPackageLevel5, qlstbx4, 4)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bmi010" Then
			' BMI010 has the same criteria and field counts as BM0850.
			With frmReport.BMI010
				' The BMI010 branch reads the same lists with the same third arguments as
				' BM0850's. A change to one report's layout has to be repeated in the other branch
				' by hand.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
				ElseIf .retrieve = "package level code" Then
					FillBox(.qtxtPackageLevel1, qlstbx0, 4)
					FillBox(.qtxtPackageLevel2, qlstbx1, 4)
					FillBox(.qtxtPackageLevel3, qlstbx2, 4)
					FillBox(.qtxtPackageLevel4, qlstbx3, 4)
					FillBox(.qtxtPackageLevel5, qlstbx4, 4)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				' BMI010's plan range reads two lists, like every plan range here. Removals from
				' it follow whichever mode Remove picks from all the checked screens.
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bm0900" Then
			' BM0900 has the widest field sets: twenty package code and deduction fields, and ten
			' plan and level fields.
			With frmReport.BM0900
				' BM0900 is the only report in this method whose criteria read qlstbx10 to
				' qlstbx19.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				ElseIf .retrieve = "pay schedule" Then
					' Pay schedule fields pass 6, the only criterion that does, here and in the
					' PAF300 and PAF305 branches.
					FillBox(.qtxtPaySched1, qlstbx0, 6)
					' Pay schedules use five fields and the first five lists, like most criteria,
					' and differ only in their third argument.
					FillBox(.qtxtPaySched2, qlstbx1, 6)
					FillBox(.qtxtPaySched3, qlstbx2, 6)
					FillBox(.qtxtPaySched4, qlstbx3, 6)
					FillBox(.qtxtPaySched5, qlstbx4, 6)
				' None of BM0900's pay schedule, pay code, pay location or control group values
				' are among Remove's fixed-slot checks.
				ElseIf .retrieve = "pay code" Then
					FillBox(.qtxtPayCode1, qlstbx0, 2)
					FillBox(.qtxtPayCode2, qlstbx1, 2)
					FillBox(.qtxtPayCode3, qlstbx2, 2)
					FillBox(.qtxtPayCode4, qlstbx3, 2)
					FillBox(.qtxtPayCode5, qlstbx4, 2)
				ElseIf .retrieve = "pay location" Then
					FillBox(.qtxtPayLocation1, qlstbx0, 4)
					FillBox(.qtxtPayLocation2, qlstbx1, 4)
					FillBox(.qtxtPayLocation3, qlstbx2, 4)
					FillBox(.qtxtPayLocation4, qlstbx3, 4)
					FillBox(.qtxtPayLocation5, qlstbx4, 4)
				ElseIf .retrieve = "control group" Then
					FillBox(.qtxtControlGroup1, qlstbx0, 4)
					FillBox(.qtxtControlGroup2, qlstbx1, 4)
					FillBox(.qtxtControlGroup3, qlstbx2, 4)
					FillBox(.qtxtControlGroup4, qlstbx3, 4)
					FillBox(.qtxtControlGroup5, qlstbx4, 4)
				ElseIf .retrieve = "package code" Then
					FillBox(.qtxtPackageCode1, qlstbx0, 2)
					FillBox(.qtxtPackageCode2, qlstbx1, 2)
					FillBox(.qtxtPackageCode3, qlstbx2, 2)
					FillBox(.qtxtPackageCode4, qlstbx3, 2)
					FillBox(.qtxtPackageCode5, qlstbx4, 2)
					' Package codes 6 to 20 read qlstbx5 through qlstbx19, so this criterion uses
					' twenty lists in order.
					FillBox(.qtxtPackageCode6, qlstbx5, 2)
					FillBox(.qtxtPackageCode7, qlstbx6, 2)
					FillBox(.qtxtPackageCode8, qlstbx7, 2)
					FillBox(.qtxtPackageCode9, qlstbx8, 2)
					FillBox(.qtxtPackageCode10, qlstbx9, 2)
					' Reorder packs only qlstbx0 to qlstbx9, and ClearTo empties only those lists.
					' Codes in qlstbx10 to qlstbx19 never move down into fields 1 to 10, so field
					' 11 onward fills from those lists as they stand.
					FillBox(.qtxtPackageCode11, qlstbx10, 2)
					FillBox(.qtxtPackageCode12, qlstbx11, 2)
					FillBox(.qtxtPackageCode13, qlstbx12, 2)
					FillBox(.qtxtPackageCode14, qlstbx13, 2)
					FillBox(.qtxtPackageCode15, qlstbx14, 2)
					FillBox(.qtxtPackageCode16, qlstbx15, 2)
					FillBox(.qtxtPackageCode17, qlstbx16, 2)
					FillBox(.qtxtPackageCode18, qlstbx17, 2)
					FillBox(.qtxtPackageCode19, qlstbx18, 2)
					FillBox(.qtxtPackageCode20, qlstbx19, 2)
				' BM0900's plan code is one of Remove's fixed-slot values and spans ten fields. If
				' a removed code was qlstbx7's only item, the blank left there keeps qlstbx8 and
				' qlstbx9 lined up with qtxtPlan9 and qtxtPlan10.
				ElseIf .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
					FillBox(.qtxtPlan6, qlstbx5, 4)
					FillBox(.qtxtPlan7, qlstbx6, 4)
					FillBox(.qtxtPlan8, qlstbx7, 4)
					FillBox(.qtxtPlan9, qlstbx8, 4)
					FillBox(.qtxtPlan10, qlstbx9, 4)
				' Level code on BM0900 follows the same ten-list pairing as plan code, and is also
				' kept in fixed slots by Remove.
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
					FillBox(.qtxtLevel6, qlstbx5, 4)
					FillBox(.qtxtLevel7, qlstbx6, 4)
					FillBox(.qtxtLevel8, qlstbx7, 4)
					FillBox(.qtxtLevel9, qlstbx8, 4)
					FillBox(.qtxtLevel10, qlstbx9, 4)
				ElseIf .retrieve = "deductions" Then
					' Deductions pass 4 and use all twenty lists, qlstbx0 through qlstbx19.
					FillBox(.qtxtDeduction1, qlstbx0, 4)
					FillBox(.qtxtDeduction2, qlstbx1, 4)
					FillBox(.qtxtDeduction3, qlstbx2, 4)
					FillBox(.qtxtDeduction4, qlstbx3, 4)
					FillBox(.qtxtDeduction5, qlstbx4, 4)
					FillBox(.qtxtDeduction6, qlstbx5, 4)
					FillBox(.qtxtDeduction7, qlstbx6, 4)
					FillBox(.qtxtDeduction8, qlstbx7, 4)
					FillBox(.qtxtDeduction9, qlstbx8, 4)
					FillBox(.qtxtDeduction10, qlstbx9, 4)
					' Deductions 11 to 20 follow the same rule as package codes 11 to 20. Their
					' lists lie outside the range that Reorder packs and ClearTo empties.
					FillBox(.qtxtDeduction11, qlstbx10, 4)
					FillBox(.qtxtDeduction12, qlstbx11, 4)
					FillBox(.qtxtDeduction13, qlstbx12, 4)
					FillBox(.qtxtDeduction14, qlstbx13, 4)
					FillBox(.qtxtDeduction15, qlstbx14, 4)
					FillBox(.qtxtDeduction16, qlstbx15, 4)
					FillBox(.qtxtDeduction17, qlstbx16, 4)
					FillBox(.qtxtDeduction18, qlstbx17, 4)
					FillBox(.qtxtDeduction19, qlstbx18, 4)
					FillBox(.qtxtDeduction20, qlstbx19, 4)
				End If
			End With
		ElseIf frmReport.selTree = "paf300" Then
			With frmReport.PAF300
				If .retrieve = "bargaining unit" Then
				' Pay schedule on PAF300 reads the same five lists with the same third argument as
				' on BM0900 and PAF305.
				ElseIf .retrieve = "pay schedule" Then
					FillBox(.qtxtPaySched1, qlstbx0, 6)
					FillBox(.qtxtPaySched2, qlstbx1, 6)
					FillBox(.qtxtPaySched3, qlstbx2, 6)
					FillBox(.qtxtPaySched4, qlstbx3, 6)
					FillBox(.qtxtPaySched5, qlstbx4, 6)
				ElseIf .retrieve = "job code" Then
				End If
			End With
		ElseIf frmReport.selTree = "paf305" Then
			With frmReport.PAF305
				If .retrieve = "bargaining unit" Then
					' PAF305 takes bargaining unit, pay schedule and job code, each from the first
					' five lists. None of its values is among Remove's fixed-slot checks.
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "pay schedule" Then
					FillBox(.qtxtPaySched1, qlstbx0, 6)
					FillBox(.qtxtPaySched2, qlstbx1, 6)
					FillBox(.qtxtPaySched3, qlstbx2, 6)
					FillBox(.qtxtPaySched4, qlstbx3, 6)
					FillBox(.qtxtPaySched5, qlstbx4, 6)
				ElseIf .retrieve = "job code" Then
					' Job codes pass 2, the same as bargaining unit codes.
					FillBox(.qtxtJobCode1, qlstbx0, 2)
					FillBox(.qtxtJobCode2, qlstbx1, 2)
					FillBox(.qtxtJobCode3, qlstbx2, 2)
					FillBox(.qtxtJobCode4, qlstbx3, 2)
					FillBox(.qtxtJobCode5, qlstbx4, 2)
				End If
			End With
		ElseIf frmReport.selTree = "bm0920" Then
			' BM0920 takes no bargaining unit, report code or benefit status selection. Only its
			' plan and level criteria fill fields.
			With frmReport.BM0920
				' BM0920's plan code and level code are both in Remove's fixed-slot checks, but
				' its plan range is not.
				If .retrieve = "plan code" Then
					FillBox(.qtxtPlan1, qlstbx0, 4)
					FillBox(.qtxtPlan2, qlstbx1, 4)
					FillBox(.qtxtPlan3, qlstbx2, 4)
					FillBox(.qtxtPlan4, qlstbx3, 4)
					FillBox(.qtxtPlan5, qlstbx4, 4)
				ElseIf .retrieve = "plan range" Then
					FillBox(.qtxtPlanFrom, qlstbx0, 4)
					FillBox(.qtxtPlanTo, qlstbx1, 4)
				ElseIf .retrieve = "level code" Then
					FillBox(.qtxtLevel1, qlstbx0, 4)
					FillBox(.qtxtLevel2, qlstbx1, 4)
					FillBox(.qtxtLevel3, qlstbx2, 4)
					FillBox(.qtxtLevel4, qlstbx3, 4)
					FillBox(.qtxtLevel5, qlstbx4, 4)
				End If
			End With
		ElseIf frmReport.selTree = "bmi020" Then
			' BMI020 fills only bargaining unit, report code and benefit status.
			With frmReport.BMI020
				' Remove does not check BMI020 at all. Removals here shift up or keep their slots
				' according to the other screens' retrieve values.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
				ElseIf .retrieve = "report code" Then
					FillBox(.qtxtRC1, qlstbx0, 2)
					FillBox(.qtxtRC2, qlstbx1, 2)
					FillBox(.qtxtRC3, qlstbx2, 2)
					FillBox(.qtxtRC4, qlstbx3, 2)
					FillBox(.qtxtRC5, qlstbx4, 2)
				ElseIf .retrieve = "benefit status" Then
					FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
					FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
					FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
					FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
					FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
				End If
			End With
		ElseIf frmReport.selTree = "pay833ld" Or frmReport.selTree = "pay833sd" Then
			' Both tree keys, "pay833ld" and "pay833sd", fill the same PAY833 screen. Only its
			' bargaining unit criterion is filled, with ten fields instead of five.
			With frmReport.PAY833
				' Either tree key reaches the same With target, so a submit under "pay833ld" and
				' one under "pay833sd" write to the same ten text boxes.
				If .retrieve = "bargaining unit" Then
					FillBox(.qtxtBU1, qlstbx0, 2)
					FillBox(.qtxtBU2, qlstbx1, 2)
					FillBox(.qtxtBU3, qlstbx2, 2)
					FillBox(.qtxtBU4, qlstbx3, 2)
					FillBox(.qtxtBU5, qlstbx4, 2)
					' Bargaining units 6 to 10 read qlstbx5 to qlstbx9. This is the only
					' bargaining unit criterion here that goes past qlstbx4.
					FillBox(.qtxtBU6, qlstbx5, 2)
					FillBox(.qtxtBU7, qlstbx6, 2)
					FillBox(.qtxtBU8, qlstbx7, 2)
					FillBox(.qtxtBU9, qlstbx8, 2)
					' qlstbx9 is the last list Reorder packs. After a shift-up removal anywhere in
					' this criterion, qtxtBU10 can be filled from an empty list.
					FillBox(.qtxtBU10, qlstbx9, 2)
				End If
			End With
		End If
		' Close runs after every path, including when selTree or retrieve matched nothing, so
		' submitting always dismisses the dialog.
		Me.Close()
	End Sub
End Class
