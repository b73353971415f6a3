Imports TELTANORSystem
Imports TELTANORSystem.ERGMGT
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.BENMGT
Imports TELTANORSystem.Databases.GVRMGT

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form
#Region " Populate Code PopulateBenefitStatus"
#Region " Benefit Status"

    ''' <summary>
    ''' Fills the available list with this district's benefit statuses and calls AddTo for each
    ''' status whose code was already entered on the calling report. FillTo runs once, after all of
    ''' them.
    ''' </summary>
    Private Sub PopulateBenefitStatus()
        ' HidePlanCodes runs before any report values are read, so it runs for every calling form,
        ' including one that matches none of the cases below.
        HidePlanCodes()
        ' Each report case only fills slots 0 to 4, from its five status boxes.
        Select Case strCallingForm
            ' The switch matches the exact string held in strCallingForm. A value that fits no
            ' case leaves arrayEntryValue holding whatever it held before and skips
            ' HideListBoxes5, yet the listing and matching below still run.
            Case "bm0200"
                ' Reads the boxes through the default instance of frmReport that My.Forms
                ' provides, so the values are those shown on that instance when this method runs.
                ' For example, boxes holding "A", "", "", "", "" give slot 0 a code and slots 1 to
                ' 4 blanks.
                With My.Forms.frmReport.BM0200
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    ' HideListBoxes5 is called inside each matching case, after the five values
                    ' are copied, so it does not run when strCallingForm fits no case.
                    HideListBoxes5()
                End With
            ' Every later case repeats this shape with a different member of frmReport. A new
            ' report with five status boxes needs its own case of the same form, or its entered
            ' codes are never read.
            Case "bm0210"
                With My.Forms.frmReport.BM0210
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0220"
                With My.Forms.frmReport.BM0220
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0230"
                With My.Forms.frmReport.BM0230
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0240"
                With My.Forms.frmReport.BM0240
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0260"
                With My.Forms.frmReport.BM0260
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0270"
                With My.Forms.frmReport.BM0270
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0800"
                With My.Forms.frmReport.BM0800
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0810"
                With My.Forms.frmReport.BM0810
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0820"
                With My.Forms.frmReport.BM0820
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0830"
                With My.Forms.frmReport.BM0830
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0850"
                With My.Forms.frmReport.BM0850
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bm0900"
                With My.Forms.frmReport.BM0900
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            ' The bmi reports use the same five box names as the bm reports, so the copy into
            ' slots 0 to 4 is the same here.
            Case "bmi010"
                With My.Forms.frmReport.BMI010
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            Case "bmi020"
                With My.Forms.frmReport.BMI020
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
            ' This is the last case. A calling form not listed in any case falls through with no
            ' values copied.
            Case "bmi100"
                With My.Forms.frmReport.BMI100
                    arrayEntryValue(0) = .qtxtBenefitStatus1.Text
                    arrayEntryValue(1) = .qtxtBenefitStatus2.Text
                    arrayEntryValue(2) = .qtxtBenefitStatus3.Text
                    arrayEntryValue(3) = .qtxtBenefitStatus4.Text
                    arrayEntryValue(4) = .qtxtBenefitStatus5.Text
                    HideListBoxes5()
                End With
        End Select

        ' Items are appended to whatever qlstBxFrom already holds. This method never clears the
        ' list first, so any earlier items stay ahead of the new ones.
        With qlstBxFrom
            ' The order of the listed statuses follows the dictionary's enumeration order, which
            ' is not sorted by code.
            For Each x As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._BenStatusDictionary
                ' Every value in the dictionary must be an M_BEN_STATUS, or CType throws
                ' InvalidCastException.
                Dim strKeyCode As String = CType(x.Value, Databases.BENMGT.M_BEN_STATUS).BbsStatus
                ' Only statuses for the user's district are shown or matched. Other districts'
                ' codes entered on the report are never flagged as found.
                If CType(x.Value, Databases.BENMGT.M_BEN_STATUS).BbsDist = TELTANORClass.UserDiNo Then
                    ' Pads the code to at least two characters so the names line up, for example
                    ' code "A" becomes "A  - " followed by the name. Longer codes are left as they
                    ' are.
                    .Items.Add(strKeyCode.ToString.PadRight(2, " "c) & " - " & CType(x.Value, Databases.BENMGT.M_BEN_STATUS).BbsName)
                    ' The loop checks all fifteen slots, not only the five filled above. Slots 5
                    ' to 14 are compared with the values they held before this call. A blank slot
                    ' matches only a status whose trimmed code is also blank, so empty boxes
                    ' normally find nothing.
                    For i As Integer = 0 To 14
                        ' Both sides are trimmed, so "A " on the report matches code "A". If the
                        ' same code was entered in two boxes, AddTo is called once for each
                        ' matching slot.
                        If arrayEntryValue(i).ToString.Trim = strKeyCode.ToString.Trim Then
                            ' Flags are only ever set to True here, and this method never clears
                            ' them, so a slot marked on an earlier call stays marked. For example,
                            ' a report with "A" in its second box sets arrayEntryFound(1) when the
                            ' district's status "A" is reached. Slot 0 is untouched unless its own
                            ' value also matches.
                            arrayEntryFound(i) = True
                            ' Builds the same text as the available-list item, so the selected
                            ' entry matches it exactly.
                            AddTo(strKeyCode.ToString.PadRight(2, " "c) & " - " & CType(x.Value, Databases.BENMGT.M_BEN_STATUS).BbsName)
                        End If
                    Next

                End If
            Next
        End With
        ' FillTo runs once, after every status of the district has been listed and every match
        ' passed to AddTo. It runs even when nothing matched, when no status belongs to the
        ' district, or when strCallingForm fit no case.
        FillTo()
    End Sub

#End Region
#End Region

End Class
