' Builds the fixed-width request string for a report reprint from this control's inputs, and keeps
' those inputs in a state that string can be built from. Send picks the request kind from
' frmReport.selTree ("pyrreq" or "bnrreq"). It joins a prefix, a header with one Y/N and one A/D
' flag per server report id, and option segments read from the group boxes; FormatID normalises
' the header's ID field. The grid's CellValueChanged handler sets the select/exists flags and
' group box states that Send and ClearField rely on. The LostFocus and Leave handlers coerce typed
' text back to list items or zero-padded values so that Send reads valid indexes.
Option Explicit On

Imports System.Windows.Forms
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucReprint
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The result goes back through the ByRef msgSend. Pieces are built in a fixed order and joined
    ''' at the end. If selTree is neither "pyrreq" nor "bnrreq", tempName and sndRptSelTmp stay
    ''' empty and msgSend is never assigned, so the caller's value is left as it was.
    ''' </summary>
    Friend Sub Send(ByRef msgSend As String)
        Dim tempName As String = ""

        If frmReport.selTree = "pyrreq" Then
            tempName = "07"
        ElseIf frmReport.selTree = "bnrreq" Then
            tempName = "08"
        End If
        Dim sndDiNo As String = TELTANORClass.UserDiNo
        Dim sndYear As String = TELTANORClass.UserYear
        Dim sndSite As String = TELTANORClass.UserSite
        Dim sndRptSelTmp As String = ""
        ' The selection string lists the segment tags appended later ("A1".."A6", optionally "VD",
        ' or "B1B2"), padded to 40. For example, "QMB1B2" is 6 chars plus 34 spaces. The "VD"
        ' variant is used exactly when existsPay615 also adds the VD segment at the end.
        If frmReport.selTree = "pyrreq" Then
            If existsPay615 Then
                sndRptSelTmp = "QMA1A2A3A4A5A6VD".PadRight(40, " ")
            Else
                sndRptSelTmp = "QMA1A2A3A4A5A6".PadRight(40, " ")
            End If
        ElseIf frmReport.selTree = "bnrreq" Then
            sndRptSelTmp = "QMB1B2".PadRight(40, " ")
        End If

        Dim sndSame As Boolean = False

        '*** Header portion ***
        Dim sndTitTmp As String = qtxtBxTitle.Text.PadRight(30, " ")
        Dim sndYearTmp As String = qtxtBxYear.Text
        ' The first two characters of the district text form the district code, so "All Districts"
        ' yields "Al", which is sent as "**". Text shorter than two characters throws out of Send.
        Dim sndDisTmp As String = qcmbBxDis.Text.ToString.Substring(0, 2)
        If sndDisTmp = "Al" Then
            sndDisTmp = "**"
        End If
        ' Spaces are stripped before FormatID, so "12 34" becomes "1234" before any date
        ' interpretation.
        Dim sndIDTmp As String = qtxtBxId.Text.Replace(" ", "")
        sndIDTmp = FormatID(sndIDTmp)

        Dim sndYNDetailTmp As String
        Dim sndYNDisTypeTmp As String
        Dim sndYTmp As String = ""
        Dim sndATmp As String = ""
        Dim count3 As Integer = 0
        ' Each entry in rptIdServer contributes exactly one char to sndYTmp and one to sndATmp, so
        ' both strings are positional by server report order. In this branch only rptId entries
        ' with rptBnFlag "Y" can match. The grid row read is count3, which advances once per
        ' match, so grid rows are expected to hold the flagged reports in matching order.
        If frmReport.selTree = "bnrreq" Then
            For count2 = 0 To rptIdServer.Length - 1
                sndSame = False
                sndYNDetailTmp = ""
                sndYNDisTypeTmp = ""
                For count = 0 To rptId.Length - 1
                    If rptId(count) = rptIdServer(count2) And rptBnFlag(count) = "Y" Then
                        sndSame = False
                        If rptId(count) = rptIdServer(count2) Then
                            sndSame = True
                            ' Column 0 is the row's check box, and its value text is compared with
                            ' "True". Column 1 holds the district choice, and only the exact text
                            ' "All Districts" maps to "A".
                            If qgrdNtPayrollList(0, count3).Value.ToString() = "True" Then
                                sndYNDetailTmp = "Y"
                            Else
                                sndYNDetailTmp = "N"
                            End If
                            If qgrdNtPayrollList(1, count3).Value.ToString() = "All Districts" Then
                                sndYNDisTypeTmp = "A"
                            Else
                                sndYNDisTypeTmp = "D"
                            End If
                            count3 = count3 + 1
                            Exit For
                        End If
                    End If
                Next
                ' A server id with no matching row defaults to "N" (not selected) and "A" (all
                ' districts).
                If Not sndSame Then
                    sndYNDetailTmp = "N"
                    sndYNDisTypeTmp = "A"
                End If
                sndYTmp += sndYNDetailTmp
                sndATmp += sndYNDisTypeTmp
            Next
        Else
            ' Here the grid row index is the same as the rptId index, so rptId must have at least
            ' RowCount entries and grid rows must stay in rptId order.
            For count2 = 0 To rptIdServer.Length - 1
                sndSame = False
                sndYNDetailTmp = ""
                sndYNDisTypeTmp = ""
                For count = 0 To qgrdNtPayrollList.RowCount - 1
                    If rptId(count) = rptIdServer(count2) Then
                        sndSame = False
                        If rptId(count) = rptIdServer(count2) Then
                            sndSame = True
                            If qgrdNtPayrollList(0, count).Value.ToString() = "True" Then
                                sndYNDetailTmp = "Y"
                            Else
                                sndYNDetailTmp = "N"
                            End If
                            If qgrdNtPayrollList(1, count).Value.ToString() = "All Districts" Then
                                sndYNDisTypeTmp = "A"
                                Exit For
                            Else
                                sndYNDisTypeTmp = "D"
                                Exit For
                            End If
                        End If
                    End If
                Next
                If Not sndSame Then
                    sndYNDetailTmp = "N"
                    sndYNDisTypeTmp = "A"
                End If
                sndYTmp += sndYNDetailTmp
                sndATmp += sndYNDisTypeTmp
            Next
        End If
        ' PadRight never truncates, so more than 99 (or 100) server ids would lengthen these
        ' fields and shift every later header position.
        sndYTmp = sndYTmp.PadRight(99, " ")
        sndATmp = sndATmp.PadRight(100, " ")
        Dim sndReserve As String = "".PadRight(50, " ")
        ' Header layout: "QM", district number, title (30), year as typed, district code (2), ID
        ' padded to 6, Y/N flags (99), SSN mask item, A/D flags (100), then 50 spaces.
        Dim sndHead As String = "QM" + TELTANORClass.UserDiNo + sndTitTmp + sndYearTmp + sndDisTmp + sndIDTmp.ToString.PadRight(6, " ") + sndYTmp + qcmbBxSsnMask.SelectedItem.ToString + sndATmp + sndReserve

        ' For the QDBI server type the ID moves after the A/D flags and widens to 8, its old slot
        ' becomes six spaces, and the reserve shrinks to 42. The total stays the same because 6+50
        ' = 6+8+42, as long as the ID fits the width.
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            sndReserve = "".PadRight(42, " ")
            sndHead = "QM" + TELTANORClass.UserDiNo + sndTitTmp + sndYearTmp + sndDisTmp + "      " + sndYTmp + qcmbBxSsnMask.SelectedItem.ToString + sndATmp + sndIDTmp.ToString.PadRight(8, " ") + sndReserve

        End If
        ' Segment records below use a 50-space tail unless reset.
        sndReserve = "".PadRight(50, " ")
        If frmReport.selTree = "pyrreq" Then
            '*** PAY270 Payroll Type***
            Dim sndRdBttnTmp As String
            If qrdBttnSumY.Checked Then
                sndRdBttnTmp = "Y"
            Else
                sndRdBttnTmp = "N"
            End If
            ' A1 record: tag, pay270Index, the Y/N radio choice, then 50 spaces.
            Dim sndPay270 As String = "A1" + pay270Index + sndRdBttnTmp + sndReserve

            '*** PAY280 Effective Date of Action ***
            Dim sndCmbBxTmp As String
            ' SelectedIndex is converted to a string and one-digit values are zero-padded, so
            ' index 3 becomes "03". An index of -1 is already two chars and is sent as "-1".
            sndCmbBxTmp = qcmbBx280.SelectedIndex
            If sndCmbBxTmp.Length = 1 Then
                sndCmbBxTmp = sndCmbBxTmp.PadLeft(2, "0")
            End If
            Dim sndPay280 As String = "A2" + pay280Index + sndCmbBxTmp + sndReserve

            '*** PAY282 Employee Status ***
            Dim sndCmbBxTmp2 As String
            ' Reused in the PAY320 and PAY322 loops below.
            Dim indexTemp2 As Integer
            sndCmbBxTmp2 = qcmbBx282.SelectedIndex
            If sndCmbBxTmp2.Length = 1 Then
                sndCmbBxTmp2 = sndCmbBxTmp2.PadLeft(2, "0")
            End If
            Dim sndPay282 As String = "A3" + pay282Index + sndCmbBxTmp2 + sndReserve

            '*** PAY320 Fiscal Year Lines ***
            sndReserve = "".PadRight(38, " ")
            If qrdBttn320Y.Checked Then
                sndRdBttnTmp = "Y"
            Else
                sndRdBttnTmp = "N"
            End If
            ' Sized 31 so indexes 1..30 match the control name suffixes; element 0 is not sent.
            ' Each combo is found by name inside qgrpBxPay320. A missing name gives Nothing and
            ' the SelectedIndex read throws.
            Dim sndCmbBxTmp3(30) As String
            For i As Integer = 1 To 30
                indexTemp2 = CType(qgrpBxPay320.Controls("qcmbBx320_" + i.ToString), ComboBox).SelectedIndex
                sndCmbBxTmp3(i) = indexTemp2.ToString
                If sndCmbBxTmp3(i).Length = 1 Then
                    sndCmbBxTmp3(i) = sndCmbBxTmp3(i).PadLeft(2, "0")
                End If
            Next
            ' A4 record: tag, pay320Index, Y/N, thirty two-char codes in suffix order 1..30 (60
            ' chars), then 38 spaces.
            Dim sndPay320 As String = "A4" + pay320Index + sndRdBttnTmp + sndCmbBxTmp3(1) + sndCmbBxTmp3(2) + sndCmbBxTmp3(3) + sndCmbBxTmp3(4) + sndCmbBxTmp3(5) + sndCmbBxTmp3(6) + sndCmbBxTmp3(7) + sndCmbBxTmp3(8) + sndCmbBxTmp3(9) + sndCmbBxTmp3(10) + sndCmbBxTmp3(11) + sndCmbBxTmp3(12) + sndCmbBxTmp3(13) + sndCmbBxTmp3(14) + sndCmbBxTmp3(15) + sndCmbBxTmp3(16) + sndCmbBxTmp3(17) + sndCmbBxTmp3(18) + sndCmbBxTmp3(19) + sndCmbBxTmp3(20) + sndCmbBxTmp3(21) + sndCmbBxTmp3(22) + sndCmbBxTmp3(23) + sndCmbBxTmp3(24) + sndCmbBxTmp3(25) + sndCmbBxTmp3(26) + sndCmbBxTmp3(27) + sndCmbBxTmp3(28) + sndCmbBxTmp3(29) + sndCmbBxTmp3(30) + sndReserve

            '*** PAY322 Calendar Year Lines ***
            If qrdBttn322Y.Checked Then
                sndRdBttnTmp = "Y"
            Else
                sndRdBttnTmp = "N"
            End If
            Dim sndCmbBxTmp4(30) As String
            Dim sndCmbBxTmp4All As String = ""
            For i As Integer = 1 To 30
                indexTemp2 = CType(qgrpBxPay322.Controls("qcmbBx322_" + i.ToString), ComboBox).SelectedIndex
                sndCmbBxTmp4(i) = indexTemp2.ToString
                If sndCmbBxTmp4(i).Length = 1 Then
                    sndCmbBxTmp4(i) = sndCmbBxTmp4(i).PadLeft(2, "0")
                End If
                sndCmbBxTmp4All += sndCmbBxTmp4(i)
            Next
            ' A5 record has the same layout as A4, built from the qcmbBx322_1..30 combos.
            Dim sndPay322 As String = "A5" + pay322Index + sndRdBttnTmp + sndCmbBxTmp4(1) + sndCmbBxTmp4(2) + sndCmbBxTmp4(3) + sndCmbBxTmp4(4) + sndCmbBxTmp4(5) + sndCmbBxTmp4(6) + sndCmbBxTmp4(7) + sndCmbBxTmp4(8) + sndCmbBxTmp4(9) + sndCmbBxTmp4(10) + sndCmbBxTmp4(11) + sndCmbBxTmp4(12) + sndCmbBxTmp4(13) + sndCmbBxTmp4(14) + sndCmbBxTmp4(15) + sndCmbBxTmp4(16) + sndCmbBxTmp4(17) + sndCmbBxTmp4(18) + sndCmbBxTmp4(19) + sndCmbBxTmp4(20) + sndCmbBxTmp4(21) + sndCmbBxTmp4(22) + sndCmbBxTmp4(23) + sndCmbBxTmp4(24) + sndCmbBxTmp4(25) + sndCmbBxTmp4(26) + sndCmbBxTmp4(27) + sndCmbBxTmp4(28) + sndCmbBxTmp4(29) + sndCmbBxTmp4(30) + sndReserve

            '*** PAY510 Selection Record ***
            sndReserve = "".PadRight(50, " ")
            ' The sort order is the combo index as plain digits without padding, so it is one char
            ' for indexes 0..9.
            Dim sndTitTmp510 As String = qtxtBxRptTitle.Text.PadRight(30, " ")
            Dim sndSrtOrdTmp As String
            sndSrtOrdTmp = qcmbBxSort.SelectedIndex
            sndSrtOrdTmp = sndSrtOrdTmp.ToString
            Dim sndSumYN As String
            If qrdBttnTotalY.Checked Then
                sndSumYN = "Y"
            Else
                sndSumYN = "N"
            End If
            Dim sndDeYN As String
            If qrdBttnDetailY.Checked Then
                sndDeYN = "Y"
            Else
                sndDeYN = "N"
            End If
            ' A6 record: tag, pay510Index, report title padded to 30, sort digit, total Y/N,
            ' detail Y/N, then 50 spaces.
            Dim sndPay510 As String = "A6" + pay510Index + sndTitTmp510 + sndSrtOrdTmp + sndSumYN + sndDeYN + sndReserve

            '*** PAY615 parameter ***
            Dim sndPay615 As String = ""
            Dim sndPay615F As String = ""
            Dim sndPay615T As String = ""
            Dim sndPay615Space As String = ""
            ' Serial bounds are left-padded with zeros to 4, so "7" becomes "0007". When PAY615 is
            ' not selected, both bounds are four spaces, keeping the record length fixed.
            If selectPay615 = True Then
                sndPay615F = qtxtBxSer615F.Text.PadLeft(4, "0")
                sndPay615T = qtxtBxSer615T.Text.PadLeft(4, "0")
            Else
                sndPay615F = "    "
                sndPay615T = "    "
            End If

            ' The loop runs 50 times, so the VD record is 2+4+4+50 = 60 chars.
            For count = 11 To 60
                sndPay615Space += " "
            Next

            sndPay615 = "VD" + sndPay615F + sndPay615T + sndPay615Space

            ' The VD record is added only when existsPay615 is set, matching the "VD" tag in the
            ' selection string.
            If existsPay615 Then
                msgSend = tempName + sndDiNo + sndYear + sndSite + sndRptSelTmp + sndHead + sndPay270 + sndPay280 + sndPay282 + sndPay320 + sndPay322 + sndPay510 + sndPay615
            Else
                msgSend = tempName + sndDiNo + sndYear + sndSite + sndRptSelTmp + sndHead + sndPay270 + sndPay280 + sndPay282 + sndPay320 + sndPay322 + sndPay510
            End If
        ElseIf frmReport.selTree = "bnrreq" Then

            '*** PAY320 Fiscal Year Lines ***
            sndReserve = "".PadRight(38, " ")
            ' The B1 record reads the same thirty combos as A4 but has no Y/N char: tag,
            ' pay320Index, 60 chars of codes, then 38 spaces.
            Dim sndCmbBxTmp3(30) As String
            Dim sndCmbBxTmp3All As String = ""
            For i As Integer = 1 To 30
                Dim indexTemp2 As Integer = CType(qgrpBxPay320.Controls("qcmbBx320_" + i.ToString), ComboBox).SelectedIndex
                sndCmbBxTmp3(i) = indexTemp2.ToString
                If sndCmbBxTmp3(i).Length = 1 Then
                    sndCmbBxTmp3(i) = sndCmbBxTmp3(i).PadLeft(2, "0")
                End If
                sndCmbBxTmp3All += sndCmbBxTmp3(i)
            Next
            Dim sndPay320 As String = "B1" + pay320Index + sndCmbBxTmp3All + sndReserve

            '*** PAY322 ***
            Dim sndPay322 As String
            sndReserve = "".PadRight(38, " ")
            Dim sndCmbBxTmp4(30) As String
            Dim sndCmbBxTmp4All As String = ""
            For i As Integer = 1 To 30
                Dim indexTemp2 As Integer = CType(qgrpBxPay322.Controls("qcmbBx322_" + i.ToString), ComboBox).SelectedIndex
                sndCmbBxTmp4(i) = indexTemp2.ToString
                If sndCmbBxTmp4(i).Length = 1 Then
                    sndCmbBxTmp4(i) = sndCmbBxTmp4(i).PadLeft(2, "0")
                End If
                sndCmbBxTmp4All += sndCmbBxTmp4(i)
            Next
            ' The B2 record mirrors B1 using the qcmbBx322 combos.
            sndPay322 = "B2" + pay322Index + sndCmbBxTmp4All + sndReserve

            sndReserve = "".PadRight(50, " ")

            ' The "bnrreq" message is prefix, header, then only the B1 and B2 records.
            msgSend = tempName + sndDiNo + sndYear + sndSite + sndRptSelTmp + sndHead + sndPay320 + sndPay322
        End If
        Dim msgSendLength As Integer = msgSend.Length

    End Sub

    ''' <summary>
    ''' Returns id unchanged unless the server type is QDBI and the interpret-date box is checked.
    ''' It then tries three readings in turn, and each Try swallows parse errors so the next one
    ''' runs. An id already readable as CCYYMMDD is kept as is. Otherwise a StringToDate or MMDDCCYY
    ''' reading is rewritten with getCCYYMMDDStringFromDate. If every reading fails or isZeroDate
    ''' rejects it, "" is returned, and the header ID slot becomes all spaces.
    ''' </summary>
    Private Function FormatID(ByVal id As String) As String
        Dim sndIDFormatted As String = ""

        If Not (EntryPoint._MySocketProxy.ServerDataType = "QDBI" And qchkInterpretDate.Checked) Then
            Return id
        End If

        Try
            If Not isZeroDate(getDateFromCCYYMMDDString(id)) Then
                Return id
            End If
        Catch ex As Exception
        End Try

        Try
            If Not isZeroDate(StringToDate(id)) Then
                sndIDFormatted = (getCCYYMMDDStringFromDate(StringToDate(id)))
                Return sndIDFormatted
            End If
        Catch ex As Exception
        End Try

        Try
            If Not isZeroDate(getDateFromMMDDCCYYString(id)) Then
                sndIDFormatted = getCCYYMMDDStringFromDate(getDateFromMMDDCCYYString(id))
                Return sndIDFormatted
            End If
        Catch ex As Exception
        End Try

        Return sndIDFormatted
    End Function


    ''' <summary>
    ''' Tab 0 resets the options group, empties the grid's DataTable, and unchecks date
    ''' interpretation. Any other tab clears the segment group boxes: A1, A2, A3 and A6 only for
    ''' "pyrreq", and the PAY320/PAY322 boxes for both kinds.
    ''' </summary>
    Friend Sub ClearField()
        If qtbCntrlReprint.SelectedIndex() = 0 Then
            ClearControls(qgrpBxOption)
            Try
                ' If the DataSource is not a DataTable, the exception is swallowed and the grid is
                ' left as is.
                CType(qgrdNtPayrollList.DataSource, DataTable).Rows.Clear()
            Catch ex As Exception
            End Try
            qchkInterpretDate.Checked = False
            page1Click = False
        Else
            If frmReport.selTree = "pyrreq" Then
                ClearControls(qgrpBxPay270)
                ClearControls(qgrpBxPay280)
                ClearControls(qgrpBxPay282)
                ClearControls(qgrpBxPay510)
            End If
            ClearControls(qgrpBxPay320)
            ClearControls(qgrpBxPay322)
        End If
    End Sub

    ''' <summary>
    ''' Visits only the direct children of the group box. Text boxes are emptied, radio buttons
    ''' unchecked, and only editable combos reset to index 0. Non-editable combos and controls
    ''' inside nested containers keep their values.
    ''' </summary>
    Private Sub ClearControls(ByVal grpBox As GroupBox)
        For Each ctrl As Control In grpBox.Controls
            If TypeOf (ctrl) Is TELTANORTextBox Then
                ctrl.Text = ""
            End If
            If TypeOf (ctrl) Is RadioButton Then
                CType(ctrl, RadioButton).Checked = False
            End If
            If TypeOf (ctrl) Is TELTANORComboBox AndAlso CType(ctrl, TELTANORComboBox).Editable Then
                CType(ctrl, TELTANORComboBox).SelectedIndex = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Cancelling every sort keeps grid row order aligned with rptId and rptListShown, which Send
    ''' and CellValueChanged index by row number.
    ''' </summary>
    Private Sub qgrdNtPayrollList_BeforeColumSort(ByVal ColumnNumber As Integer, ByRef Cancel As Boolean) Handles qgrdNtPayrollList.BeforeColumSort
        Cancel = True
    End Sub

    ''' <summary>
    ''' Header-row events (RowIndex -1) are ignored. Any cell change rereads the row's check box in
    ''' column 0. The first 8 chars of the row's rptListShown entry decide which option group the
    ''' row controls, and an entry shorter than 8 throws. Checking enables that group and sets its
    ''' select flag; unchecking disables it and clears the flag.
    ''' </summary>
    Private Sub qgrdNtPayrollList_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdNtPayrollList.CellValueChanged
        With qgrdNtPayrollList
            If e.RowIndex <> -1 Then
                If .Item(0, e.RowIndex).Value IsNot Nothing Then
                    If CType(.Item(0, e.RowIndex).Value, Boolean) Then
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY270") Then
                            selectPay270 = True
                            qgrpBxPay270.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY280") Then
                            selectPay280 = True
                            qgrpBxPay280.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY282") Then
                            selectPay282 = True
                            qgrpBxPay282.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY320") Then
                            selectPay320 = True
                            qgrpBxPay320.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY322") Then
                            selectPay322 = True
                            qgrpBxPay322.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY510") Then
                            selectPay510 = True
                            qgrpBxPay510.Enabled = True
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY615") Then
                            qgrpBxPAY615.Visible = True
                            existsPay615 = True
                            selectPay615 = True
                            qgrpBxPAY615.Enabled = True
                        End If
                    Else
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY270") Then
                            selectPay270 = False
                            qgrpBxPay270.Enabled = False
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY280") Then
                            selectPay280 = False
                            qgrpBxPay280.Enabled = False
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY282") Then
                            selectPay282 = False
                            qgrpBxPay282.Enabled = False
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY320") Then
                            selectPay320 = False
                            qgrpBxPay320.Enabled = False
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY322") Then
                            selectPay322 = False
                            qgrpBxPay322.Enabled = False
                        End If
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY510") Then
                            selectPay510 = False
                            qgrpBxPay510.Enabled = False
                        End If
                        ' A PAY615 row makes its group visible and sets existsPay615 in either
                        ' state, so Send still appends the VD record after unchecking, but with
                        ' blank serial bounds because selectPay615 is False.
                        If rptListShown(e.RowIndex).Substring(0, 8).Contains("PAY615") Then
                            qgrpBxPAY615.Visible = True
                            existsPay615 = True
                            selectPay615 = False
                            qgrpBxPAY615.Enabled = False
                        End If
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' When userSecDiSelectFlag is "A" or "L", typed text is left alone. Otherwise the first
    ''' arrayDisName entry whose first two chars match the typed text's first two chars is selected.
    ''' No match, or text shorter than two chars, falls back to index 0.
    ''' </summary>
    Private Sub qcmbBxDis_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxDis.LostFocus
        Try
            If userSecDiSelectFlag = "A" Or userSecDiSelectFlag = "L" Then
                Exit Sub
            End If
            If qcmbBxDis.Text.ToString.Trim = "All Districts" Then Exit Sub
            For count = 0 To arrayDisName.Length - 1
                If Not arrayDisName(count) Is Nothing Then
                    If arrayDisName(count).Substring(0, 2) = qcmbBxDis.Text.ToString.Substring(0, 2) Then
                        qcmbBxDis.SelectedItem = arrayDisName(count)
                        Exit Sub
                    End If
                End If
            Next
            qcmbBxDis.SelectedIndex = 0
        Catch ex As Exception
            qcmbBxDis.SelectedIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' Choosing index 1 writes "All Districts" into column 1 of every grid row, which Send turns
    ''' into "A" flags.
    ''' </summary>
    Private Sub qcmbBxDis_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxDis.SelectedIndexChanged
        If qcmbBxDis.SelectedIndex = 1 Then
            For count = 0 To qgrdNtPayrollList.RowCount - 1
                qgrdNtPayrollList.Item(1, count).Value = "All Districts"
            Next
        End If
    End Sub

    ''' <summary>
    ''' The typed text is uppercased and selected as a list item. Text that matches no item leaves
    ''' SelectedItem as Nothing and falls back to index 0.
    ''' </summary>
    Private Sub qcmbBxSsnMask_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxSsnMask.LostFocus
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedItem Is Nothing Then
            qcmbBxSsnMask.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Shared by the PAY280 and PAY282 combos and all sixty PAY320/PAY322 combos. Each is coerced
    ''' the same way, so Send reads a real index from every one.
    ''' </summary>
    Private Sub qcmbBx322_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBx280.LostFocus, qcmbBx282.LostFocus, qcmbBx320_1.LostFocus, qcmbBx320_9.LostFocus, qcmbBx320_8.LostFocus, qcmbBx320_7.LostFocus, qcmbBx320_6.LostFocus, qcmbBx320_5.LostFocus, qcmbBx320_4.LostFocus, qcmbBx320_30.LostFocus, qcmbBx320_3.LostFocus, qcmbBx320_29.LostFocus, qcmbBx320_28.LostFocus, qcmbBx320_27.LostFocus, qcmbBx320_26.LostFocus, qcmbBx320_25.LostFocus, qcmbBx320_24.LostFocus, qcmbBx320_23.LostFocus, qcmbBx320_22.LostFocus, qcmbBx320_21.LostFocus, qcmbBx320_20.LostFocus, qcmbBx320_2.LostFocus, qcmbBx320_19.LostFocus, qcmbBx320_18.LostFocus, qcmbBx320_17.LostFocus, qcmbBx320_16.LostFocus, qcmbBx320_15.LostFocus, qcmbBx320_14.LostFocus, qcmbBx320_13.LostFocus, qcmbBx320_12.LostFocus, qcmbBx320_11.LostFocus, qcmbBx320_10.LostFocus, qcmbBx322_1.LostFocus, qcmbBx322_9.LostFocus, qcmbBx322_8.LostFocus, qcmbBx322_7.LostFocus, qcmbBx322_6.LostFocus, qcmbBx322_5.LostFocus, qcmbBx322_4.LostFocus, qcmbBx322_30.LostFocus, qcmbBx322_3.LostFocus, qcmbBx322_29.LostFocus, qcmbBx322_28.LostFocus, qcmbBx322_27.LostFocus, qcmbBx322_26.LostFocus, qcmbBx322_25.LostFocus, qcmbBx322_24.LostFocus, qcmbBx322_23.LostFocus, qcmbBx322_22.LostFocus, qcmbBx322_21.LostFocus, qcmbBx322_20.LostFocus, qcmbBx322_2.LostFocus, qcmbBx322_19.LostFocus, qcmbBx322_18.LostFocus, qcmbBx322_17.LostFocus, qcmbBx322_16.LostFocus, qcmbBx322_15.LostFocus, qcmbBx322_14.LostFocus, qcmbBx322_13.LostFocus, qcmbBx322_12.LostFocus, qcmbBx322_11.LostFocus, qcmbBx322_10.LostFocus
        Dim sender1 As TELTANORComboBox = sender
        sender1.SelectedItem = sender1.Text.ToUpper
        If sender1.SelectedItem Is Nothing Then
            sender1.SelectedIndex = 0
        End If
    End Sub

    Private Sub qcmbBxSort_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxSort.LostFocus
        Try
            ' The first typed char is read as the index, so "2 - ..." selects index 2. Empty text,
            ' a non-digit, or an out-of-range index throws and resets the index to 0.
            qcmbBxSort.SelectedIndex = CInt(qcmbBxSort.Text.Substring(0, 1))
        Catch ex As Exception
            qcmbBxSort.SelectedIndex = 0
        End Try
    End Sub

    ''' <summary>
    ''' Zero-pads to the same 4-char width Send uses. Text longer than 4 chars is not shortened.
    ''' </summary>
    Private Sub qtxtBxSer615F_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxSer615F.Leave
        qtxtBxSer615F.Text = qtxtBxSer615F.Text.PadLeft(4, "0")
    End Sub

    ''' <summary>
    ''' Same padding as the from-bound, so both bounds show as sent.
    ''' </summary>
    Private Sub qtxtBxSer615T_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxSer615T.Leave
        qtxtBxSer615T.Text = qtxtBxSer615T.Text.PadLeft(4, "0")
    End Sub

End Class
