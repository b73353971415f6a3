' Fills the master-file selection form with level codes for the report that opened it.
' PopulateLevelCode first reads the levels already entered on the calling report form into
' arrayEntryValue and copies that report's plan or package codes into the qlblLevel labels;
' strCallingForm picks the report, and for three reports strMFType also picks the field set. It
' then lists the level code records from EntryPoint._LevelCodeDictionary that belong to the user's
' district in qlstBxFrom. It flags in arrayEntryFound each entered level that matches one of those
' records and passes the matching row to AddToPlan. FillToPos or FillTo runs last, after the list
' and flags are complete.
Imports TELTANORSystem.Databases.BENMGT
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORControls.TELTANORControls

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "Private functions"

    ''' <summary>
    ''' Reads strCallingForm, strMFType and the report forms under frmReport, and writes
    ''' arrayEntryValue, arrayEntryFound, qlblColHeading2, the level labels and qlstBxFrom. This
    ''' method never clears qlstBxFrom itself; it only appends rows to it. Array slots that the
    ''' chosen case does not write keep whatever they held before the call.
    ''' </summary>
    Private Sub PopulateLevelCode()

        ' The lowercase report id decides which report instance is read and how many level slots
        ' are filled: five for most reports and ten for bm0900.
        Select Case strCallingForm
            ' Each five-level case copies the report's five level boxes into slots 0 to 4 in
            ' order. Slot n-1 therefore pairs with qlblLevel n, which shows the report's plan box
            ' n.
            Case "bm0200"
                With frmReport.BM0200
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    ' Every five-level report uses the 5-suffixed helpers, and only bm0900 uses
                    ' the 10 variants. These helpers run before qlstBxFrom is filled by the
                    ' dictionary loop below.
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()

                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125

                End With
            ' bm0210 reads exactly the same control set as bm0200 and sets the same Plan Code
            ' heading.
            Case "bm0210"
                With frmReport.BM0210 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0220 follows the same plain level and plan pattern, with no strMFType check.
            Case "bm0220"
                With frmReport.BM0220 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0230 serves two lists chosen by strMFType. Package levels use the PackageLevel
            ' boxes and PackageCode labels under a Package Code heading, and plain levels use the
            ' Level and Plan boxes. For any other strMFType value nothing is set for this report,
            ' yet the dictionary loop and FillToPos still run on the arrays' earlier contents.
            Case "bm0230"
                With frmReport.BM0230 'December 19, 2005
                    Select Case strMFType
                        Case "package level code"
                            arrayEntryValue(0) = .qtxtPackageLevel1.Text
                            arrayEntryValue(1) = .qtxtPackageLevel2.Text
                            arrayEntryValue(2) = .qtxtPackageLevel3.Text
                            arrayEntryValue(3) = .qtxtPackageLevel4.Text
                            arrayEntryValue(4) = .qtxtPackageLevel5.Text
                            Me.qlblColHeading2.Text = "Package Code"
                            qlblLevel1.Text = .qtxtPackageCode1.Text
                            qlblLevel2.Text = .qtxtPackageCode2.Text
                            qlblLevel3.Text = .qtxtPackageCode3.Text
                            qlblLevel4.Text = .qtxtPackageCode4.Text
                            qlblLevel5.Text = .qtxtPackageCode5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125

                        ' Same five-slot plan layout as the single-list reports such as bm0200.
                        Case "level code"
                            arrayEntryValue(0) = .qtxtLevel1.Text
                            arrayEntryValue(1) = .qtxtLevel2.Text
                            arrayEntryValue(2) = .qtxtLevel3.Text
                            arrayEntryValue(3) = .qtxtLevel4.Text
                            arrayEntryValue(4) = .qtxtLevel5.Text
                            Me.qlblColHeading2.Text = "Plan Code"
                            qlblLevel1.Text = .qtxtPlan1.Text
                            qlblLevel2.Text = .qtxtPlan2.Text
                            qlblLevel3.Text = .qtxtPlan3.Text
                            qlblLevel4.Text = .qtxtPlan4.Text
                            qlblLevel5.Text = .qtxtPlan5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                    End Select
                End With
            ' bm0240 uses the plain level and plan layout.
            Case "bm0240"
                With frmReport.BM0240 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0260 uses the plain level and plan layout.
            Case "bm0260"
                With frmReport.BM0260 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0270 uses the plain level and plan layout.
            Case "bm0270"
                With frmReport.BM0270 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0800 always reads the package fields and does not consult strMFType, unlike
            ' bm0230, bm0850 and bmi010.
            Case "bm0800"
                With frmReport.BM0800 'December 19, 2005
                    arrayEntryValue(0) = .qtxtPackageLevel1.Text
                    arrayEntryValue(1) = .qtxtPackageLevel2.Text
                    arrayEntryValue(2) = .qtxtPackageLevel3.Text
                    arrayEntryValue(3) = .qtxtPackageLevel4.Text
                    arrayEntryValue(4) = .qtxtPackageLevel5.Text
                    Me.qlblColHeading2.Text = "Package Code"
                    qlblLevel1.Text = .qtxtPackageCode1.Text
                    qlblLevel2.Text = .qtxtPackageCode2.Text
                    qlblLevel3.Text = .qtxtPackageCode3.Text
                    qlblLevel4.Text = .qtxtPackageCode4.Text
                    qlblLevel5.Text = .qtxtPackageCode5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0850 splits on strMFType the same way as bm0230; an unmatched value leaves slots
            ' and labels untouched.
            Case "bm0850"
                With frmReport.BM0850 'December 19, 2005
                    Select Case strMFType
                        Case "package level code"
                            arrayEntryValue(0) = .qtxtPackageLevel1.Text
                            arrayEntryValue(1) = .qtxtPackageLevel2.Text
                            arrayEntryValue(2) = .qtxtPackageLevel3.Text
                            arrayEntryValue(3) = .qtxtPackageLevel4.Text
                            arrayEntryValue(4) = .qtxtPackageLevel5.Text
                            Me.qlblColHeading2.Text = "Package Code"
                            qlblLevel1.Text = .qtxtPackageCode1.Text
                            qlblLevel2.Text = .qtxtPackageCode2.Text
                            qlblLevel3.Text = .qtxtPackageCode3.Text
                            qlblLevel4.Text = .qtxtPackageCode4.Text
                            qlblLevel5.Text = .qtxtPackageCode5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                        ' Level-code branch: slots 0 to 4 come from the Level boxes, and the
                        ' labels come from the Plan boxes.
                        Case "level code"
                            arrayEntryValue(0) = .qtxtLevel1.Text
                            arrayEntryValue(1) = .qtxtLevel2.Text
                            arrayEntryValue(2) = .qtxtLevel3.Text
                            arrayEntryValue(3) = .qtxtLevel4.Text
                            arrayEntryValue(4) = .qtxtLevel5.Text
                            Me.qlblColHeading2.Text = "Plan Code"
                            qlblLevel1.Text = .qtxtPlan1.Text
                            qlblLevel2.Text = .qtxtPlan2.Text
                            qlblLevel3.Text = .qtxtPlan3.Text
                            qlblLevel4.Text = .qtxtPlan4.Text
                            qlblLevel5.Text = .qtxtPlan5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                    End Select
                End With
            ' bm0920 uses the plain level and plan layout.
            Case "bm0920"
                With frmReport.BM0920 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bmi010 splits on strMFType the same way as bm0230 and bm0850.
            Case "bmi010"
                With frmReport.BMI010 'December 19, 2005
                    Select Case strMFType
                        Case "package level code"
                            arrayEntryValue(0) = .qtxtPackageLevel1.Text
                            arrayEntryValue(1) = .qtxtPackageLevel2.Text
                            arrayEntryValue(2) = .qtxtPackageLevel3.Text
                            arrayEntryValue(3) = .qtxtPackageLevel4.Text
                            arrayEntryValue(4) = .qtxtPackageLevel5.Text
                            Me.qlblColHeading2.Text = "Package Code"
                            qlblLevel1.Text = .qtxtPackageCode1.Text
                            qlblLevel2.Text = .qtxtPackageCode2.Text
                            qlblLevel3.Text = .qtxtPackageCode3.Text
                            qlblLevel4.Text = .qtxtPackageCode4.Text
                            qlblLevel5.Text = .qtxtPackageCode5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                        ' Level-code branch for bmi010, identical in shape to the bm0850 one.
                        Case "level code"
                            arrayEntryValue(0) = .qtxtLevel1.Text
                            arrayEntryValue(1) = .qtxtLevel2.Text
                            arrayEntryValue(2) = .qtxtLevel3.Text
                            arrayEntryValue(3) = .qtxtLevel4.Text
                            arrayEntryValue(4) = .qtxtLevel5.Text
                            Me.qlblColHeading2.Text = "Plan Code"
                            qlblLevel1.Text = .qtxtPlan1.Text
                            qlblLevel2.Text = .qtxtPlan2.Text
                            qlblLevel3.Text = .qtxtPlan3.Text
                            qlblLevel4.Text = .qtxtPlan4.Text
                            qlblLevel5.Text = .qtxtPlan5.Text
                            Me.AddItem5()
                            Me.HideListBoxes5()
                            Me.HidePlanCodes5()
                            qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                    End Select
                End With
            ' bmi100 uses the plain level and plan layout.
            Case "bmi100"
                With frmReport.BMI100 'December 19, 2005
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    Me.AddItem5()
                    Me.HideListBoxes5()
                    Me.HidePlanCodes5()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' bm0900 fills ten slots, 0 to 9, and ten labels. It is not in the FillToPos list
            ' further down, so it ends in FillTo.
            Case "bm0900"
                With frmReport.BM0900
                    arrayEntryValue(0) = .qtxtLevel1.Text
                    arrayEntryValue(1) = .qtxtLevel2.Text
                    arrayEntryValue(2) = .qtxtLevel3.Text
                    arrayEntryValue(3) = .qtxtLevel4.Text
                    arrayEntryValue(4) = .qtxtLevel5.Text
                    arrayEntryValue(5) = .qtxtLevel6.Text
                    arrayEntryValue(6) = .qtxtLevel7.Text
                    arrayEntryValue(7) = .qtxtLevel8.Text
                    arrayEntryValue(8) = .qtxtLevel9.Text
                    arrayEntryValue(9) = .qtxtLevel10.Text
                    Me.qlblColHeading2.Text = "Plan Code"
                    qlblLevel1.Text = .qtxtPlan1.Text
                    qlblLevel2.Text = .qtxtPlan2.Text
                    qlblLevel3.Text = .qtxtPlan3.Text
                    qlblLevel4.Text = .qtxtPlan4.Text
                    qlblLevel5.Text = .qtxtPlan5.Text
                    qlblLevel6.Text = .qtxtPlan6.Text
                    qlblLevel7.Text = .qtxtPlan7.Text
                    qlblLevel8.Text = .qtxtPlan8.Text
                    qlblLevel9.Text = .qtxtPlan9.Text
                    qlblLevel10.Text = .qtxtPlan10.Text
                    Me.AddItem10()
                    Me.HideListBoxes10()
                    Me.HidePlanCodes10()
                    qlstBxFrom.SelectionMode = SelectionMode.One '09062010 TELTANOR0040373/125
                End With
            ' When no report id matches, no slots, labels or heading are set, but the list is
            ' still built and FillTo is called.
            Case Else
        End Select

        With qlstBxFrom
            Dim I As Integer
            Dim key_value As KeyValuePair(Of String, IMasterfileRetriever)
            ' Walks every level code record and adds a row to qlstBxFrom only for the user's own
            ' district. Each added row is checked against all fifteen entry slots, so a record can
            ' match several slots.
            For Each key_value In EntryPoint._LevelCodeDictionary
                ' The dictionary is typed as IMasterfileRetriever, so each value must actually be
                ' an M_LEVEL_CODE for these casts to succeed; any other type throws
                ' InvalidCastException here.
                Dim strPlanCode As String = CType(key_value.Value, M_LEVEL_CODE).BlcLevel
                ' Records from other districts are skipped entirely. They are neither listed nor
                ' able to mark a slot as found.
                If CType(key_value.Value, M_LEVEL_CODE).BlcDist = TELTANORClass.UserDiNo Then
                    ' Row text is the code padded to four characters, then " - ", then the name;
                    ' for example, code "AB" and name "Gold" give "AB   - Gold". PadRight only
                    ' adds spaces, so a code longer than four characters is kept whole and its row
                    ' is wider.
                    .Items.Add(strPlanCode.ToString.PadRight(4, " "c) + " - " + CType(key_value.Value, M_LEVEL_CODE).BlcName)
                    ' Indexes 0 to 14 are always read. The array must therefore have at least
                    ' fifteen slots, each holding a value, because ToString on a Nothing slot
                    ' would throw. Slots above those the chosen case filled are compared using
                    ' their earlier values.
                    For I = 0 To 14
                        ' Both sides are trimmed, so a slot holding " AB " matches the code "AB".
                        If arrayEntryValue(I).ToString.Trim = strPlanCode.ToString.Trim Then
                            ' If the same code sits in two slots, both are flagged and AddToPlan
                            ' is called once for each index. A slot with no matching record in
                            ' this district keeps its previous arrayEntryFound value, because
                            ' nothing here sets it to False.
                            arrayEntryFound(I) = True
                            ' AddToPlan receives the same text as the list row plus the slot
                            ' index, so the row can be tied to level position I+1.
                            Me.AddToPlan(strPlanCode.ToString.PadRight(4, " "c) + " - " + CType(key_value.Value, M_LEVEL_CODE).BlcName, I)
                        End If
                    Next
                End If
            Next
        End With

        ' Runs only after the list and arrayEntryFound are complete, so both fill routines see the
        ' final state.
        Select Case strCallingForm
            ' This list must stay in step with the five-level cases above: every one of them
            ' except bm0900 is named here.
            Case "bm0200", "bm0210", "bm0220", "bm0230", "bm0240", "bm0260", "bm0270", "bm0800", "bm0850", "bm0920", "bmi010", "bmi100"
                Me.FillToPos()
            Case Else
                ' Reached by bm0900 and by any report id not matched above.
                Me.FillTo()
        End Select

    End Sub

#End Region 'Private functions

End Class
