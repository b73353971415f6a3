' Builds the list of report codes for the master-file picker and preselects the codes already
' typed on whichever screen opened it. The calling form's name decides which text boxes are copied
' into the shared arrayEntryValue slots: ten from the user control, or five from any of the report
' screens. Every report code record in the shared dictionary that belongs to the current user's
' district is then listed as "code - name". Each listed code that matches an entered slot is
' flagged in arrayEntryFound and passed to AddTo, and FillTo runs last.
Option Explicit On

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "Fill ListBox of Report Codes based on which form is populating this form"
    ''' <summary>
    ''' Reads strCallingForm and the calling screen's boxes, and writes qlstBxFrom and
    ''' arrayEntryFound, so strCallingForm must be set before this is called.
    ''' </summary>
    Private Sub PopulateReportCode()

        Dim i As Int32
        ' HidePlanCodes runs first for every caller, before any slot is read.
        HidePlanCodes()
        ' Matching is exact and case-sensitive, so "BM0200" would match no case. Then no boxes are
        ' copied, but the list below is still built and compared against whatever arrayEntryValue
        ' already holds.
        Select Case strCallingForm
            Case "user control"
                With _UCReportCode
                    ' Slot order follows box order, and the same index is used in arrayEntryFound,
                    ' so slot 0 is always the first code box.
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
                    ' The helper called matches how many slots were filled: ten here, and five for
                    ' every report screen below.
                    HideListBoxes10()
                End With
            Case "bm0200"

                ' Each report screen branch copies the same five qtxtRC boxes into slots 0 to 4
                ' and leaves slots 5 to 14 unwritten.
                With frmReport.BM0200
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0210"
                With frmReport.BM0210
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0220"
                With frmReport.BM0220
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0240"
                With frmReport.BM0240
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0250"
                With frmReport.BM0250
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0260"
                With frmReport.BM0260
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0270"
                With frmReport.BM0270
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0800"
                With frmReport.BM0800
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bm0850"
                With frmReport.BM0850
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bmi010"
                With frmReport.BMI010
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bmi020"
                With frmReport.BMI020
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
            Case "bmi100"
                With frmReport.BMI100
                    arrayEntryValue(0) = .qtxtRC1.Text
                    arrayEntryValue(1) = .qtxtRC2.Text
                    arrayEntryValue(2) = .qtxtRC3.Text
                    arrayEntryValue(3) = .qtxtRC4.Text
                    arrayEntryValue(4) = .qtxtRC5.Text
                    HideListBoxes5()
                End With
        End Select
        With qlstBxFrom
            ' Only the dictionary values are used, each cast to M_REPORT_CODE, so a value of any
            ' other type would make DirectCast throw.
            For Each kvRecordTo In EntryPoint._ReportCodeDictionary
                Dim ReportCode As String
                ReportCode = DirectCast(kvRecordTo.Value, TELTANORSystem.Databases.PERPAY.M_REPORT_CODE).Code
                ' Records from other districts are skipped entirely, so they are neither listed
                ' nor matched, even if a slot holds their code.
                If DirectCast(kvRecordTo.Value, TELTANORSystem.Databases.PERPAY.M_REPORT_CODE).Dist = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    ' PadRight(2) only widens one-character codes, so "7" becomes "7  - Name"
                    ' while "12" stays "12 - Name".
                    .Items.Add(ReportCode.ToString.PadRight(2, " "c) & " - " & DirectCast(kvRecordTo.Value, TELTANORSystem.Databases.PERPAY.M_REPORT_CODE).Name)
                    ' All fifteen slots are checked for each listed code, including slots this
                    ' call did not fill.
                    For i = 0 To 14
                        ' Both sides are trimmed, so " 7" typed in a box matches code "7". Apart
                        ' from that, the comparison is exact, including case.
                        If arrayEntryValue(i).ToString.Trim = ReportCode.ToString.Trim Then

                            arrayEntryFound(i) = True
                            ' AddTo gets the same text as the listed item, and if one code sits in
                            ' two slots, AddTo runs once for each slot.
                            AddTo(ReportCode.ToString.PadRight(2, " "c) & " - " & DirectCast(kvRecordTo.Value, TELTANORSystem.Databases.PERPAY.M_REPORT_CODE).Name)
                        End If
                    Next
                End If
            Next

        End With
        ' FillTo runs only after the whole dictionary has been scanned, so it sees the final
        ' arrayEntryFound flags.
        FillTo()
    End Sub
#End Region
End Class
