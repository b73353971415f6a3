' Builds this form's package-code lists from the codes already typed on the screen that opened it.
' The caller name in strCallingForm decides which text boxes are copied into arrayEntryValue and
' which controls are hidden or relabelled. Every package in EntryPoint._PackageCodeDictionary
' whose BpkDist equals TELTANORClass.UserDiNo is then added to qlstBxFrom. Each copied code that
' matches one of those packages is flagged in arrayEntryFound and handed to AddTo or AddToPlan. A
' single FillTo or FillToPos call follows, and it runs only after every package has been checked.
Imports TELTANORSystem.Databases.BENMGT
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads arrayEntryValue and writes arrayEntryFound, qlstBxFrom and several labels; nothing
    ''' here clears qlstBxFrom first, so new items are appended after any it already holds.
    ''' </summary>
    Private Sub PopulatePackageCode()
        Dim aPackage As KeyValuePair(Of String, IMasterfileRetriever)
        Dim strPackage As String
        Dim iCount As Integer

        ' Only the caller names listed here change the slots; for any other value no slot is
        ' copied and nothing is hidden, yet the loop below still compares whatever the slots
        ' already hold.
        Select Case strCallingForm
            ' The user control supplies one code, so only slot 0 is refreshed and slots 1 to 14
            ' keep their earlier contents.
            Case "user control"
                With _UCPackageCode
                    arrayEntryValue(0) = .qtbCode1.Text
                    HideListBoxes1()
                    HidePlanCodes()
                End With
            ' Each five-code caller copies its code boxes into slots 0 to 4; slots 5 to 14 are not
            ' touched here but are still compared below.
            Case "bm0200"
                With (frmReport.BM0200)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes()
                End With
            ' bm0230, bm0800, bm0850 and bmi010 pair each code with a level; these same four
            ' callers are routed to AddToPlan and FillToPos further down.
            Case "bm0230"
                With (frmReport.BM0230)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes5()
                    ' The second column heading becomes Level Code, and the five level labels take
                    ' the caller's level boxes slot for slot with the five codes.
                    qlblColHeading2.Text = "Level Code"
                    qlblLevel1.Text = .qtxtPackageLevel1.Text
                    qlblLevel2.Text = .qtxtPackageLevel2.Text
                    qlblLevel3.Text = .qtxtPackageLevel3.Text
                    qlblLevel4.Text = .qtxtPackageLevel4.Text
                    qlblLevel5.Text = .qtxtPackageLevel5.Text
                    AddItem5()
                End With
            Case "bm0260"
                With (frmReport.BM0260)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes()
                End With
            Case "bm0800"
                With (frmReport.BM0800)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes5()
                    qlblColHeading2.Text = "Level Code"
                    qlblLevel1.Text = .qtxtPackageLevel1.Text
                    qlblLevel2.Text = .qtxtPackageLevel2.Text
                    qlblLevel3.Text = .qtxtPackageLevel3.Text
                    qlblLevel4.Text = .qtxtPackageLevel4.Text
                    qlblLevel5.Text = .qtxtPackageLevel5.Text
                    AddItem5()
                End With
            Case "bm0810"
                With (frmReport.BM0810)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes()
                End With
            Case "bm0820"
                With (frmReport.BM0820)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes()
                End With
            Case "bm0830"
                With (frmReport.BM0830)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes()
                End With
            Case "bm0850"
                With (frmReport.BM0850)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes5()
                    qlblColHeading2.Text = "Level Code"
                    qlblLevel1.Text = .qtxtPackageLevel1.Text
                    qlblLevel2.Text = .qtxtPackageLevel2.Text
                    qlblLevel3.Text = .qtxtPackageLevel3.Text
                    qlblLevel4.Text = .qtxtPackageLevel4.Text
                    qlblLevel5.Text = .qtxtPackageLevel5.Text
                    AddItem5()
                End With
            Case "bmi010"
                With (frmReport.BMI010)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    HideListBoxes5()
                    HidePlanCodes5()
                    qlblColHeading2.Text = "Level Code"
                    qlblLevel1.Text = .qtxtPackageLevel1.Text
                    qlblLevel2.Text = .qtxtPackageLevel2.Text
                    qlblLevel3.Text = .qtxtPackageLevel3.Text
                    qlblLevel4.Text = .qtxtPackageLevel4.Text
                    qlblLevel5.Text = .qtxtPackageLevel5.Text
                    AddItem5()
                    ' bmi010 alone limits the source list to one selected item at a time.
                    qlstBxFrom.SelectionMode = SelectionMode.One
                End With
            ' bm0900 is the only caller with twenty slots and the only one that leaves the list
            ' boxes unhidden; the match loop widens its scan to slot 19 for it.
            Case "bm0900"
                With (frmReport.BM0900)
                    arrayEntryValue(0) = .qtxtPackageCode1.Text
                    arrayEntryValue(1) = .qtxtPackageCode2.Text
                    arrayEntryValue(2) = .qtxtPackageCode3.Text
                    arrayEntryValue(3) = .qtxtPackageCode4.Text
                    arrayEntryValue(4) = .qtxtPackageCode5.Text
                    arrayEntryValue(5) = .qtxtPackageCode6.Text
                    arrayEntryValue(6) = .qtxtPackageCode7.Text
                    arrayEntryValue(7) = .qtxtPackageCode8.Text
                    arrayEntryValue(8) = .qtxtPackageCode9.Text
                    arrayEntryValue(9) = .qtxtPackageCode10.Text
                    arrayEntryValue(10) = .qtxtPackageCode11.Text
                    arrayEntryValue(11) = .qtxtPackageCode12.Text
                    arrayEntryValue(12) = .qtxtPackageCode13.Text
                    arrayEntryValue(13) = .qtxtPackageCode14.Text
                    arrayEntryValue(14) = .qtxtPackageCode15.Text
                    arrayEntryValue(15) = .qtxtPackageCode16.Text
                    arrayEntryValue(16) = .qtxtPackageCode17.Text
                    arrayEntryValue(17) = .qtxtPackageCode18.Text
                    arrayEntryValue(18) = .qtxtPackageCode19.Text
                    arrayEntryValue(19) = .qtxtPackageCode20.Text
                    HidePlanCodes()
                End With
        End Select

        With qlstBxFrom
            ' Each dictionary value is cast to M_PACKAGE_CODE, so the dictionary must hold only
            ' that type for the casts here to succeed.
            For Each aPackage In EntryPoint._PackageCodeDictionary
                strPackage = CType(aPackage.Value, M_PACKAGE_CODE).BpkPackage
                ' Packages for any other BpkDist are neither listed nor matched, so a typed code
                ' that belongs to another dist leaves its arrayEntryFound slot unchanged.
                If CType(aPackage.Value, M_PACKAGE_CODE).BpkDist = TELTANORClass.UserDiNo Then
                    ' PadRight(2) widens one-character codes, so code A with name Basic gives "A
                    ' - Basic"; codes of two or more characters are left as they are.
                    .Items.Add(strPackage.ToString.PadRight(2, " ") & " - " & CType(aPackage.Value, M_PACKAGE_CODE).BpkName)
                    ' Slots 0 to 14 (0 to 19 for bm0900) are always read, so each of them must
                    ' hold a string, not Nothing, even on screens that fill only one or five.
                    For iCount = 0 To If(strCallingForm = "bm0900", 19, 14)
                        ' Both sides are trimmed, so " A" typed with a stray space still matches
                        ' code A, and an empty slot matches only a package whose code trims to
                        ' empty.
                        If arrayEntryValue(iCount).ToString.Trim = strPackage.ToString.Trim Then
                            ' The flag is only ever set True here and never cleared, so each
                            ' slot's starting value has to come from outside this method.
                            arrayEntryFound(iCount) = True
                            ' If the same code is typed in two slots, the package is passed on
                            ' once for each matching slot.
                            Select Case strCallingForm
                                Case "bm0230", "bm0800", "bm0850", "bmi010"
                                    ' AddToPlan also receives the slot index iCount, the same
                                    ' position the level labels above were filled for, while AddTo
                                    ' receives only the display text.
                                    AddToPlan(strPackage.ToString.PadRight(2, " ") & " - " & CType(aPackage.Value, M_PACKAGE_CODE).BpkName, iCount)
                                Case Else
                                    AddTo(strPackage.ToString.PadRight(2, " ") & " - " & CType(aPackage.Value, M_PACKAGE_CODE).BpkName)
                            End Select
                        End If
                    Next
                End If
            Next

        End With

        ' Runs once, after all packages have been checked, and uses the same caller split as the
        ' match loop, so FillToPos follows AddToPlan and FillTo follows AddTo.
        Select Case strCallingForm
            Case "bm0230", "bm0800", "bm0850", "bmi010"
                FillToPos()
            Case Else
                FillTo()
        End Select
    End Sub

End Class
