' These functions check the input on several report parameter panels held by frmReport (BM0230,
' BM0260, BM0400, BM0410 and BM0800). Each returns True when it finds a problem and False when the
' panel passes. On a problem it shows a message through DisplayMsg and moves focus to the
' offending control. The BM0230 and BM0800 checks run every rule even after one fails, so several
' messages can appear and focus ends on the last failing field. BM0400, BM0410 and BM0260 stop at
' the first failure, and BM0260 checks each SSN through ValidSSN over EntryPoint._MySocketProxy.
Imports QSSNETComboBox
Imports QSSNETAArgDates

Partial Public Class frmReport
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks two groups of five rows on BM0230, Package Code/Level and then Plan/Level. In each
	''' group a level needs its code, and no two non-blank rows may hold the same code and level
	''' pair.
	''' </summary>
	Private Function CheckBm0230() As Boolean
		' False is the passing result. Each failed rule sets True and nothing resets it, so one
		' failure anywhere makes the whole check fail.
		CheckBm0230 = False
		'Defect 2341 - Check to see if we have valid combo
		If Trim(BM0230.qtxtPackageLevel1.Text) <> "" Then
			' For example, row 1 with level "A" and a blank code fails here, and focus goes to the
			' level field.
			If Trim(BM0230.qtxtPackageCode1.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPackageLevel1.Focus()
			End If
		End If
		If Trim(BM0230.qtxtPackageLevel2.Text) <> "" Then
			If Trim(BM0230.qtxtPackageCode2.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPackageLevel2.Focus()
			End If
		End If
		If Trim(BM0230.qtxtPackageLevel3.Text) <> "" Then
			If Trim(BM0230.qtxtPackageCode3.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPackageLevel3.Focus()
			End If
		End If
		If Trim(BM0230.qtxtPackageLevel4.Text) <> "" Then
			If Trim(BM0230.qtxtPackageCode4.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPackageLevel4.Focus()
			End If
		End If
		If Trim(BM0230.qtxtPackageLevel5.Text) <> "" Then
			If Trim(BM0230.qtxtPackageCode5.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPackageLevel5.Focus()
			End If
		End If
		' Check for duplicate Package/Level combos
		Dim strcomboRow1 As String = BM0230.qtxtPackageCode1.Text.PadRight(4, " "c) &
		        BM0230.qtxtPackageLevel1.Text.PadRight(4, " "c)
		' Each key is the code padded to 4 characters followed by the level padded to 4, so code
		' "AB" with level "1" gives "AB  1   ". PadRight never truncates, so values longer than 4
		' characters give longer keys. Leading spaces are kept and count in the comparison.
		Dim strcomboRow2 As String = BM0230.qtxtPackageCode2.Text.PadRight(4, " "c) &
		        BM0230.qtxtPackageLevel2.Text.PadRight(4, " "c)
		Dim strcomboRow3 As String = BM0230.qtxtPackageCode3.Text.PadRight(4, " "c) &
		        BM0230.qtxtPackageLevel3.Text.PadRight(4, " "c)
		Dim strcomboRow4 As String = BM0230.qtxtPackageCode4.Text.PadRight(4, " "c) &
		        BM0230.qtxtPackageLevel4.Text.PadRight(4, " "c)
		Dim strcomboRow5 As String = BM0230.qtxtPackageCode5.Text.PadRight(4, " "c) &
		        BM0230.qtxtPackageLevel5.Text.PadRight(4, " "c)
		' Each row is compared only with later rows, so a duplicate pair is reported once, at the
		' earlier row. Blank keys are skipped, so empty rows never count as duplicates. If rows 1,
		' 2 and 3 match, rows 1 and 2 are both reported and focus ends on code field 2.
		If strcomboRow1.Trim <> "" AndAlso (strcomboRow1 = strcomboRow2 Or
		        strcomboRow1 = strcomboRow3 Or
		        strcomboRow1 = strcomboRow4 Or
		        strcomboRow1 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0230.qtxtPackageCode1.Focus()
		End If
		If strcomboRow2.Trim <> "" AndAlso (strcomboRow2 = strcomboRow3 Or
		        strcomboRow2 = strcomboRow4 Or
		        strcomboRow2 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0230.qtxtPackageCode2.Focus()
		End If
		If strcomboRow3.Trim <> "" AndAlso (strcomboRow3 = strcomboRow4 Or
		        strcomboRow3 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0230.qtxtPackageCode3.Focus()
		End If
		' Row 5 needs no check of its own because every earlier row has already been compared with
		' it.
		If strcomboRow4.Trim <> "" AndAlso (strcomboRow4 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0230.qtxtPackageCode4.Focus()
		End If

		' The same level-needs-code rule for the Plan/Level group. Here focus goes to the empty
		' plan field, while the package group focuses the level field.
		If Trim(BM0230.qtxtLevel1.Text) <> "" Then
			If Trim(BM0230.qtxtPlan1.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPlan1.Focus()
			End If
		End If
		If Trim(BM0230.qtxtLevel2.Text) <> "" Then
			If Trim(BM0230.qtxtPlan2.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPlan2.Focus()
			End If
		End If
		If Trim(BM0230.qtxtLevel3.Text) <> "" Then
			If Trim(BM0230.qtxtPlan3.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPlan3.Focus()
			End If
		End If
		If Trim(BM0230.qtxtLevel4.Text) <> "" Then
			If Trim(BM0230.qtxtPlan4.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPlan4.Focus()
			End If
		End If
		If Trim(BM0230.qtxtLevel5.Text) <> "" Then
			If Trim(BM0230.qtxtPlan5.Text) = "" Then
				CheckBm0230 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0230.qtxtPlan5.Focus()
			End If
		End If
		' Check for duplicate Plan/Level combos
		strcomboRow1 = BM0230.qtxtPlan1.Text.PadRight(4, " "c) &
		        BM0230.qtxtLevel1.Text.PadRight(4, " "c)
		strcomboRow2 = BM0230.qtxtPlan2.Text.PadRight(4, " "c) &
		        BM0230.qtxtLevel2.Text.PadRight(4, " "c)
		strcomboRow3 = BM0230.qtxtPlan3.Text.PadRight(4, " "c) &
		        BM0230.qtxtLevel3.Text.PadRight(4, " "c)
		strcomboRow4 = BM0230.qtxtPlan4.Text.PadRight(4, " "c) &
		        BM0230.qtxtLevel4.Text.PadRight(4, " "c)
		strcomboRow5 = BM0230.qtxtPlan5.Text.PadRight(4, " "c) &
		        BM0230.qtxtLevel5.Text.PadRight(4, " "c)
		' The key variables are rebuilt from the Plan/Level fields, and the duplicate checks
		' follow the same pattern as the package group.
		If strcomboRow1.Trim <> "" AndAlso (strcomboRow1 = strcomboRow2 Or
		        strcomboRow1 = strcomboRow3 Or
		        strcomboRow1 = strcomboRow4 Or
		        strcomboRow1 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Plan/Level combination may not be duplicated")
			BM0230.qtxtPlan1.Focus()
		End If
		If strcomboRow2.Trim <> "" AndAlso (strcomboRow2 = strcomboRow3 Or
		        strcomboRow2 = strcomboRow4 Or
		        strcomboRow2 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Plan/Level combination may not be duplicated")
			BM0230.qtxtPlan2.Focus()
		End If
		If strcomboRow3.Trim <> "" AndAlso (strcomboRow3 = strcomboRow4 Or
		        strcomboRow3 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Plan/Level combination may not be duplicated")
			BM0230.qtxtPlan3.Focus()
		End If
		If strcomboRow4.Trim <> "" AndAlso (strcomboRow4 = strcomboRow5) Then
			CheckBm0230 = True
			DisplayMsg("Plan/Level combination may not be duplicated")
			BM0230.qtxtPlan4.Focus()
		End If
	End Function
	''' <summary>
	''' Checks every control on the tabSSN page of BM0260 whose text is not blank. It stops at the
	''' first SSN that ValidSSN rejects.
	''' </summary>
	Private Function CheckBm0260() As Boolean
		Dim c As Control
		CheckBm0260 = False
		For Each c In BM0260.tabSSN.Controls
			If Trim(c.Text) <> "" Then
				' booFoundSSN is form-level state and is cleared before each ValidSSN call.
				booFoundSSN = False
				If Not ValidSSN(EntryPoint._MySocketProxy, c.Text) Then
					CheckBm0260 = True
					' Switches tabctrlReports to index 2 before calling Focus on the failing
					' control.
					BM0260.tabctrlReports.SelectedIndex = 2
					DisplayMsg("Invalid SSN entered.")
					c.Focus()
					Exit For
				End If
			End If
		Next
	End Function
	''' <summary>
	''' The rules run in order: mask, election date, package code, rules flag. The first failure
	''' returns True at once. If all pass, the function ends without a Return and gives the default
	''' False.
	''' </summary>
	Private Function CheckBM0400() As Boolean

		With BM0400

			' Index 0 counts as no mask selected.
			If .qcmbBxSsnMask.SelectedIndex = 0 Then
				DisplayMsg("Select a SSN Mask.")
				.qcmbBxSsnMask.Focus()
				Return True
			End If

			If isZeroDate(.qdtpElectionDate.DateOnScreen) Then
				DisplayMsg("Election date is required.")
				.qdtpElectionDate.Focus()
				Return True
			End If

			' Only the first element of the array from GetValues(True) is checked.
			If Trim(.UcMFPackageCode1.GetValues(True)(0)) = "" Then
				DisplayMsg("$USR Package Code is required.")
				.UcMFPackageCode1.Focus()
				Return True
			End If

			' A single-space value in the rules flag list counts as not chosen.
			If .qcmbRulesFlag.SelectedValue.ToString = " " Then
				DisplayMsg("Package Rules Flag is required.")
				.qcmbRulesFlag.Focus()
				Return True
			End If

		End With

	End Function

	''' <summary>
	''' Same first-failure pattern as CheckBM0400, covering the mask, the benefit year and the
	''' dependent end date.
	''' </summary>
	Private Function CheckBM0410() As Boolean

		With BM0410

			If .qcmbBxSsnMask.SelectedIndex = 0 Then
				DisplayMsg("Select a SSN Mask.")
				.qcmbBxSsnMask.Focus()
				Return True
			End If
			' Only blankness is checked here, not the format or range of the year.
			If Trim(.qtxtBxYr.Text) = "" Then
				DisplayMsg("Benefit year is required.")
				.qtxtBxYr.Focus()
				Return True
			End If
			' isZeroDate on the control's DateOnScreen marks a date that has not been entered.
			If isZeroDate(.qdtpEndDate.DateOnScreen) Then
				DisplayMsg("Dependent end date is required.")
				.qdtpEndDate.Focus()
				Return True
			End If

		End With

	End Function

	''' <summary>
	''' Applies the Package Code/Level rules of CheckBm0230 to BM0800's five rows. There is no
	''' Plan/Level group, and all rules run without stopping early.
	''' </summary>
	Private Function CheckBm0800() As Boolean
		CheckBm0800 = False
		'Defect 2341 - Check to see if we have valid combo
		If Trim(BM0800.qtxtPackageLevel1.Text) <> "" Then
			If Trim(BM0800.qtxtPackageCode1.Text) = "" Then
				CheckBm0800 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0800.qtxtPackageLevel1.Focus()
			End If
		End If
		If Trim(BM0800.qtxtPackageLevel2.Text) <> "" Then
			If Trim(BM0800.qtxtPackageCode2.Text) = "" Then
				CheckBm0800 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0800.qtxtPackageLevel2.Focus()
			End If
		End If
		If Trim(BM0800.qtxtPackageLevel3.Text) <> "" Then
			If Trim(BM0800.qtxtPackageCode3.Text) = "" Then
				CheckBm0800 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0800.qtxtPackageLevel3.Focus()
			End If
		End If
		If Trim(BM0800.qtxtPackageLevel4.Text) <> "" Then
			If Trim(BM0800.qtxtPackageCode4.Text) = "" Then
				CheckBm0800 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0800.qtxtPackageLevel4.Focus()
			End If
		End If
		If Trim(BM0800.qtxtPackageLevel5.Text) <> "" Then
			If Trim(BM0800.qtxtPackageCode5.Text) = "" Then
				CheckBm0800 = True
				DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
				BM0800.qtxtPackageLevel5.Focus()
			End If
		End If
		' Check for duplicate Package/Level combos
		Dim strcomboRow1 As String = BM0800.qtxtPackageCode1.Text.PadRight(4, " "c) &
		        BM0800.qtxtPackageLevel1.Text.PadRight(4, " "c)
		Dim strcomboRow2 As String = BM0800.qtxtPackageCode2.Text.PadRight(4, " "c) &
		        BM0800.qtxtPackageLevel2.Text.PadRight(4, " "c)
		Dim strcomboRow3 As String = BM0800.qtxtPackageCode3.Text.PadRight(4, " "c) &
		        BM0800.qtxtPackageLevel3.Text.PadRight(4, " "c)
		Dim strcomboRow4 As String = BM0800.qtxtPackageCode4.Text.PadRight(4, " "c) &
		        BM0800.qtxtPackageLevel4.Text.PadRight(4, " "c)
		Dim strcomboRow5 As String = BM0800.qtxtPackageCode5.Text.PadRight(4, " "c) &
		        BM0800.qtxtPackageLevel5.Text.PadRight(4, " "c)
		If strcomboRow1.Trim <> "" AndAlso (strcomboRow1 = strcomboRow2 Or
		        strcomboRow1 = strcomboRow3 Or
		        strcomboRow1 = strcomboRow4 Or
		        strcomboRow1 = strcomboRow5) Then
			CheckBm0800 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0800.qtxtPackageCode1.Focus()
		End If
		If strcomboRow2.Trim <> "" AndAlso (strcomboRow2 = strcomboRow3 Or
		        strcomboRow2 = strcomboRow4 Or
		        strcomboRow2 = strcomboRow5) Then
			CheckBm0800 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0800.qtxtPackageCode2.Focus()
		End If
		If strcomboRow3.Trim <> "" AndAlso (strcomboRow3 = strcomboRow4 Or
		        strcomboRow3 = strcomboRow5) Then
			CheckBm0800 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0800.qtxtPackageCode3.Focus()
		End If
		' As in CheckBm0230, the last row is covered by the earlier comparisons, so the checks end
		' here.
		If strcomboRow4.Trim <> "" AndAlso (strcomboRow4 = strcomboRow5) Then
			CheckBm0800 = True
			DisplayMsg("Package/Level combination may not be duplicated")
			BM0800.qtxtPackageCode4.Focus()
		End If

	End Function

End Class
