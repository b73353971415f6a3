' Lets the user pick bargaining units. It loads the unit codes already typed on the calling report
' form or user control, then fills the "from" list with every unit in the user's district and
' pre-selects the typed codes in the "to" list. PopulateBargainingUnit reads strCallingForm to
' choose the source controls and how the district is found. It writes into the shared arrays
' arrayEntryValue and arrayEntryFound, then calls AddTo and FillTo on this form. The callers must
' set strCallingForm and the matching report form or _UCBargUnit before the call.
Option Strict Off
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports RalviDor.helperprocedures

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form
#Region "Populate Methods"
    ''' <summary>
    ''' Copies the caller's entered codes into arrayEntryValue, chooses the district, lists that
    ''' district's units in qlstBxFrom, and marks each entered code that matches a listed unit. The
    ''' return value is always an empty string, so callers get nothing from it.
    ''' </summary>
    Private Function PopulateBargainingUnit() As String
        Dim j As Integer

        ' Stays empty when strCallingForm matches no case below. Then only units whose Dist is
        ' also an empty string are listed.
        Dim Dist As String = ""

        ' HidePlanCodes runs before any branch, so it applies to every caller, including one that
        ' matches no case.
        HidePlanCodes()

        ' The match is an exact, case-sensitive string comparison. A caller name in a different
        ' case falls through with no entries copied and no list boxes hidden.
        Select Case strCallingForm
            Case "payuil"
                With _frmReport.PAYUIL
                    ' This caller fills all 20 slots, and the loop further down scans all 20. No
                    ' HideListBoxes call follows, so every entry list box stays visible.
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text
                    arrayEntryValue(5) = .qtxtBU6.Text
                    arrayEntryValue(6) = .qtxtBU7.Text
                    arrayEntryValue(7) = .qtxtBU8.Text
                    arrayEntryValue(8) = .qtxtBU9.Text
                    arrayEntryValue(9) = .qtxtBU10.Text
                    arrayEntryValue(10) = .qtxtBU11.Text
                    arrayEntryValue(11) = .qtxtBU12.Text
                    arrayEntryValue(12) = .qtxtBU13.Text
                    arrayEntryValue(13) = .qtxtBU14.Text
                    arrayEntryValue(14) = .qtxtBU15.Text
                    arrayEntryValue(15) = .qtxtBU16.Text
                    arrayEntryValue(16) = .qtxtBU17.Text
                    arrayEntryValue(17) = .qtxtBU18.Text
                    arrayEntryValue(18) = .qtxtBU19.Text
                    arrayEntryValue(19) = .qtxtBU20.Text

                    ' Left-pads the user's district to two digits, so "5" becomes "05" before it
                    ' is compared with each unit's Dist.
                    Dist = TELTANORClass.UserDiNo.PadLeft(2, "0")
                End With


            Case "prtsub"
                With _frmReport.PRTSUB
                    ' This caller fills only the first 15 slots. Slots 15 to 19 keep whatever
                    ' arrayEntryValue already held.
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text
                    arrayEntryValue(5) = .qtxtBU6.Text
                    arrayEntryValue(6) = .qtxtBU7.Text
                    arrayEntryValue(7) = .qtxtBU8.Text
                    arrayEntryValue(8) = .qtxtBU9.Text
                    arrayEntryValue(9) = .qtxtBU10.Text
                    arrayEntryValue(10) = .qtxtBU11.Text
                    arrayEntryValue(11) = .qtxtBU12.Text
                    arrayEntryValue(12) = .qtxtBU13.Text
                    arrayEntryValue(13) = .qtxtBU14.Text
                    arrayEntryValue(14) = .qtxtBU15.Text

                    ' Takes the first two characters of the selected district item, so "05 -
                    ' North" gives "05". A district must be selected and its text must be at least
                    ' two characters, or this line throws.
                    Dist = .qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
                    ' Hides the list boxes past the fifteenth, matching the 15 codes copied above.
                    HideListBoxes15()
                End With

            Case "aca100"
                With _frmReport.ACA100
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text
                    arrayEntryValue(5) = .qtxtBU6.Text
                    arrayEntryValue(6) = .qtxtBU7.Text
                    arrayEntryValue(7) = .qtxtBU8.Text
                    arrayEntryValue(8) = .qtxtBU9.Text
                    arrayEntryValue(9) = .qtxtBU10.Text
                    arrayEntryValue(10) = .qtxtBU11.Text
                    arrayEntryValue(11) = .qtxtBU12.Text
                    arrayEntryValue(12) = .qtxtBU13.Text
                    arrayEntryValue(13) = .qtxtBU14.Text
                    arrayEntryValue(14) = .qtxtBU15.Text

                    ' Same district rule as the prtsub case: the first two characters of the
                    ' selected combo item.
                    Dist = .qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
                    HideListBoxes15()
                End With

            Case "pay833"
                With _frmReport.PAY833
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text
                    arrayEntryValue(5) = .qtxtBU6.Text
                    arrayEntryValue(6) = .qtxtBU7.Text
                    arrayEntryValue(7) = .qtxtBU8.Text
                    arrayEntryValue(8) = .qtxtBU9.Text
                    arrayEntryValue(9) = .qtxtBU10.Text

                    ' The district again comes from the combo box, but here it goes with ten code
                    ' slots.
                    Dist = .qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
                    ' Shows only ten list boxes, matching the ten codes read from this form.
                    HideListBoxes10()
                End With


            Case "bm0200"
                With _frmReport.BM0200

                    ' The bm and bmi report cases share one pattern: five codes, the district
                    ' taken from the user record, and five list boxes shown.
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    ' Unlike the payuil case, UserDiNo is used here without padding. A
                    ' one-character district only matches units whose Dist is that same single
                    ' character.
                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0210"

                With _frmReport.BM0210

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0220"

                With _frmReport.BM0220

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0230"
                With _frmReport.BM0230

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0240"
                With _frmReport.BM0240

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0250"
                With _frmReport.BM0250

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0260"
                With _frmReport.BM0260
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0270"
                With _frmReport.BM0270

                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0800"
                With _frmReport.BM0800
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0810"
                With _frmReport.BM0810
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0830"
                With _frmReport.BM0830
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0850"
                With _frmReport.BM0850
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bmi010"
                With _frmReport.BMI010
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bmi020"
                With _frmReport.BMI020
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With


            Case "bmi100"
                With _frmReport.BMI100
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0820"
                With _frmReport.BM0820
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "bm0900"

                With _frmReport.BM0900
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With


            Case "ded620"

                ' ded620 follows the same five-slot pattern as the bm reports.
                With _frmReport.DED620
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes5()
                End With

            Case "dedcsd"

                With _frmReport.DEDCSD
                    ' This form's text boxes have two-digit suffixes (BU01 to BU10). The slots are
                    ' still filled in order 0 to 9.
                    arrayEntryValue(0) = .qtxtBU01.Text
                    arrayEntryValue(1) = .qtxtBU02.Text
                    arrayEntryValue(2) = .qtxtBU03.Text
                    arrayEntryValue(3) = .qtxtBU04.Text
                    arrayEntryValue(4) = .qtxtBU05.Text
                    arrayEntryValue(5) = .qtxtBU06.Text
                    arrayEntryValue(6) = .qtxtBU07.Text
                    arrayEntryValue(7) = .qtxtBU08.Text
                    arrayEntryValue(8) = .qtxtBU09.Text
                    arrayEntryValue(9) = .qtxtBU10.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes10()
                End With


            ' No codes are copied for this caller, so every slot keeps its earlier value. Only the
            ' district and the ten-box layout are set.
            Case "paf300"
                With _frmReport.PAF300
                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes10()
                End With


            Case "paf305"
                With _frmReport.PAF305
                    ' Ten codes from this report, using the unpadded user district like the bm
                    ' cases.
                    arrayEntryValue(0) = .qtxtBU1.Text
                    arrayEntryValue(1) = .qtxtBU2.Text
                    arrayEntryValue(2) = .qtxtBU3.Text
                    arrayEntryValue(3) = .qtxtBU4.Text
                    arrayEntryValue(4) = .qtxtBU5.Text
                    arrayEntryValue(5) = .qtxtBU6.Text
                    arrayEntryValue(6) = .qtxtBU7.Text
                    arrayEntryValue(7) = .qtxtBU8.Text
                    arrayEntryValue(8) = .qtxtBU9.Text
                    arrayEntryValue(9) = .qtxtBU10.Text

                    Dist = TELTANORClass.UserDiNo
                    HideListBoxes10()
                End With

            ' The source is the embedded bargaining-unit user control, not a report form, and its
            ' boxes are named qtbCode.
            Case "user control"
                With _UCBargUnit
                    arrayEntryValue(0) = .qtbCode1.Text
                    arrayEntryValue(1) = .qtbCode2.Text
                    arrayEntryValue(2) = .qtbCode3.Text
                    arrayEntryValue(3) = .qtbCode4.Text
                    arrayEntryValue(4) = .qtbCode5.Text
                    arrayEntryValue(5) = .qtbCode6.Text
                    arrayEntryValue(6) = .qtbCode7.Text
                    arrayEntryValue(7) = .qtbCode8.Text
                    arrayEntryValue(8) = .qtbCode9.Text
                    arrayEntryValue(9) = .qtbCode10.Text


                    Dist = TELTANORClass.UserDiNo
                    ' The number of visible list boxes comes from the control's Count, not a fixed
                    ' 5, 10 or 15. The ten codes above are still always copied.
                    HideListBoxesCount(.Count)
                End With
        End Select

        ' Units are added in the dictionary's enumeration order, so the order of qlstBxFrom
        ' follows that order.
        With qlstBxFrom
            ' Each dictionary value must be an M_BARG_UNIT, or DirectCast throws
            ' InvalidCastException.
            For Each kvp In EntryPoint._BargUnitDictionary
                Dim barg As String = DirectCast(kvp.Value, M_BARG_UNIT).Code
                Dim barsdist As String = DirectCast(kvp.Value, M_BARG_UNIT).Dist

                ' District filter: the comparison is exact, with no trimming or padding, so "05"
                ' and "5 " do not match.
                If Dist = barsdist Then
                    ' The code is right-padded to two characters before " - " and the name are
                    ' added. Code "7" with name "Clerical" gives "7  - Clerical", which lines up
                    ' with "12 - Clerical". Longer codes are not cut.
                    .Items.Add(barg.ToString.PadRight(2, " ") & " - " & DirectCast(kvp.Value, M_BARG_UNIT).Name)

                    'at this point we must go to the array of entries and determine if any exist
                    For j = 0 To 19
                        ' Both sides are trimmed, so an entered " 7" matches code "7". The inner
                        ' loop checks every slot, so a code typed into two slots matches twice.
                        If arrayEntryValue(j).ToString.Trim = barg.ToString.Trim Then
                            ' Records which entered slots matched a unit in this district. A slot
                            ' with no match keeps its earlier flag, because this method never
                            ' resets the array.
                            arrayEntryFound(j) = True

                            'Add it also to the qlstBxTo box
                            AddTo(barg.ToString.PadRight(2, " ") & " - " & DirectCast(kvp.Value, M_BARG_UNIT).Name)

                        End If
                    Next
                End If
            Next
        End With

        ' Runs once, after all matches have been passed to AddTo, so the "to" list is completed
        ' from the full set of matches.
        FillTo()

        ' The callers get no status back. Results live only in the list boxes and in
        ' arrayEntryFound.
        Return ""

    End Function

#End Region
End Class
