Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Checks (PAY, PAF, PAT, reprints) "

    ''' <summary>
    ''' The panel of the payroll pre-list family that the current tree uses. The shared code checks
    ''' below are called from the paysub, pay500 and payshc branches of Submit.
    ''' </summary>
    Private Function PaysubPanel() As ucPaysub
        ' A selTree value other than "pay500", "payshc" or "payslp" returns PAYSUB1. This includes
        ' "paysub" and any tree name not listed here. Every shared code check below therefore
        ' reads the pre-list panel that matches the tree chosen in the report tree.
        Select Case selTree
            Case "pay500"
                Return PAY500
            Case "payshc"
                Return PAYSHC
            Case "payslp"
                Return PAYSLP
            Case Else
                Return PAYSUB1
        End Select
    End Function

    ''' <summary>
    ''' True when a code box of the list holds a non-numeric code (numericOnly) or repeats a code
    ''' entered in an earlier box. The message names the field; tab 3 is shown and the box focused.
    ''' </summary>
    Private Function CheckPaysubCodes(ByVal panel As ucPaysub, ByVal prefix As String, ByVal count As Integer,
                                      ByVal numericOnly As Boolean, ByVal fieldName As String) As Boolean
        ' Holds the upper-cased form of each code accepted so far, so the duplicate test ignores
        ' case. For example, "ab" entered after "AB" is reported as a duplicate. Only codes that
        ' pass both tests are added, so an invalid code is never compared against later boxes.
        Dim seen As New List(Of String)
        ' Looks for the boxes prefix1 to prefixN anywhere inside the panel, because the Find call
        ' searches nested containers. A box that is missing or blank is skipped, so gaps are
        ' allowed. Codes in boxes 1 and 4 with boxes 2 and 3 empty still pass.
        For i As Integer = 1 To count
            Dim found() As Control = panel.Controls.Find(prefix & i.ToString, True)
            If found.Length = 0 Then Continue For
            Dim code As String = found(0).Text.Trim
            If code = "" Then Continue For
            ' The numeric test runs before the duplicate test, so a repeated non-numeric code is
            ' reported as invalid, not as a duplicate. Example with numericOnly set: boxes "12",
            ' "AB", "12" give "Invalid pay code: AB", and the scan stops there.
            If numericOnly AndAlso Not IsNumeric(code) Then
                DisplayMsg("Invalid " & fieldName & ": " & code)
            ElseIf seen.Contains(code.ToUpper) Then
                DisplayMsg("Duplicate " & fieldName & ": " & code)
            Else
                ' A good code is recorded, and Continue For skips the error handling after End If.
                ' That handling is therefore reached only from the two error branches.
                seen.Add(code.ToUpper)
                Continue For
            End If
            ' On the first error, tab 3 of the panel is shown and the offending box takes focus.
            ' Returning True at once means later boxes are not checked. The user sees one problem
            ' at a time.
            panel.qtbCntrlPaySub1.SelectedIndex = 3
            found(0).Focus()
            Return True
        Next
        ' False means no error was found. This is also the result when every box is blank or
        ' absent.
        Return False
    End Function

    ''' <summary>
    ''' Each of these four wrappers checks five boxes of the current pre-list panel. Control groups
    ''' accept any text, while pay codes, pay locations and retirement systems must be numeric. All
    ''' four reject repeated entries.
    ''' </summary>
    Private Function CheckCtrlGpCode() As Boolean
        Return CheckPaysubCodes(PaysubPanel(), "qtxtBoxCtrlGrp", 5, False, "control group")
    End Function

    Private Function CheckPayCode() As Boolean
        Return CheckPaysubCodes(PaysubPanel(), "qtxtBoxPayCode", 5, True, "pay code")
    End Function

    Private Function CheckPayLocation() As Boolean
        Return CheckPaysubCodes(PaysubPanel(), "qtxtBoxPayLocation", 5, True, "pay location")
    End Function

    Private Function CheckRetSystem() As Boolean
        Return CheckPaysubCodes(PaysubPanel(), "qtxtBoxRet", 5, True, "retirement system")
    End Function

    ''' <summary>
    ''' The pay types belong to the PAY510 options and are checked only when PAY510 or PAY512 is
    ''' selected.
    ''' </summary>
    Private Function CheckPayType() As Boolean
        Dim panel As ucPaysub = PaysubPanel()
        ' When neither report is selected the result is False, meaning no error. Any pay types
        ' left in the ten boxes are then ignored rather than blocking the submit.
        If Not (panel.selectPay510 Or panel.selectPay512) Then Return False
        Return CheckPaysubCodes(panel, "qtxtBxPayType", 10, False, "pay type")
    End Function

    ''' <summary>
    ''' The comment types belong to the RCA500 options and are checked only when RCA500 is selected.
    ''' </summary>
    Private Function CheckComType() As Boolean
        Dim panel As ucPaysub = PaysubPanel()
        ' Like the pay type check, this returns False, meaning no error, when RCA500 is not
        ' selected, so the ten comment type boxes are only checked for repeats when the report
        ' will use them.
        If Not panel.selectRca500 Then Return False
        Return CheckPaysubCodes(panel, "qtxtBxCmtType", 10, False, "comment type")
    End Function

    ''' <summary>
    ''' When the snapshot report is selected a snapshot name is required.
    ''' </summary>
    Private Function CheckSnapshot() As Boolean
        ' This reads PAYSUB1 directly, not PaysubPanel(), so the snapshot fields are taken from
        ' that panel whatever selTree holds. A name made only of spaces counts as missing.
        If PAYSUB1.selectSnapshot AndAlso PAYSUB1.qtxtBxSnapName.Text.Trim = "" Then
            DisplayMsg("Please enter a snapshot name")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qtxtBxSnapName.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Same test as CheckPAYSLPRptSelect: True when no row of the report list is checked.
    ''' </summary>
    Private Function CheckRptSelect(ByVal panel As ucPaysub) As Boolean
        ' Scans every row of the report list, with no early exit. Only column 0 is read. A Nothing
        ' cell, such as a check box that was never touched, counts as unchecked.
        Dim ReportSelected As Boolean = False
        For ReportLine As Integer = 0 To panel.qgrdNtLstRpt.RowCount - 1
            If panel.qgrdNtLstRpt.Item(0, ReportLine).Value IsNot Nothing Then
                If CBool(panel.qgrdNtLstRpt.Item(0, ReportLine).Value) Then
                    ReportSelected = True
                End If
            End If
        Next
        ' On failure tab 2, which holds the report list, is shown. Unlike the code checks, no
        ' control is given focus.
        If Not ReportSelected Then
            DisplayMsg("You must select at least one (1) report")
            panel.qtbCntrlPaySub1.SelectedIndex = 2
            Return True
        End If
        Return False
    End Function

    Private Function CheckPaysub1RptSelect() As Boolean
        Return CheckRptSelect(PAYSUB1)
    End Function

    Private Function CheckPayshcRptSelect() As Boolean
        Return CheckRptSelect(PAYSHC)
    End Function

    ''' <summary>
    ''' The non-pay benefit reprint: the same entries as CheckPyrreq's first tab (a loaded list with
    ''' at least one report checked, year, district, ID) and its PAY615 range.
    ''' </summary>
    Private Function CheckBnrreq() As Boolean
        ' Clears any earlier message before the checks run. They run in a fixed order: loaded
        ' list, a checked report, year, district, ID, then the PAY615 range. Only the first
        ' failure is reported.
        DisplayMsg("")
        ' TryCast yields Nothing when the grid is bound to something other than a DataTable. That
        ' case is handled the same way as an empty list. Focus goes to the ID box, whose entry the
        ' preset retrieve uses to load the list.
        Dim dt As DataTable = TryCast(BNRREQ.qgrdNtPayrollList.DataSource, DataTable)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            DisplayMsg("A file must be loaded before the job can be submitted.")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 0
            BNRREQ.qtxtBxId.Focus()
            Return True
        End If
        Dim selected As Boolean = False
        ' Column 0 holds the report check boxes. The AndAlso keeps CBool from running on a Nothing
        ' cell.
        For Row As Integer = 0 To BNRREQ.qgrdNtPayrollList.RowCount - 1
            If BNRREQ.qgrdNtPayrollList.Item(0, Row).Value IsNot Nothing AndAlso
               CBool(BNRREQ.qgrdNtPayrollList.Item(0, Row).Value) Then
                selected = True
            End If
        Next
        If Not selected Then
            DisplayMsg("You must select at least one (1) report")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 0
            Return True
        End If
        ' Only the length is tested. "5" fails, while "24" or any longer text passes, digits or
        ' not.
        If BNRREQ.qtxtBxYear.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 0
            BNRREQ.qtxtBxYear.Focus()
            Return True
        End If
        ' Position 0 of the district combo is treated as no district chosen.
        If BNRREQ.qcmbBxDis.SelectedIndex = 0 Then
            DisplayMsg("Select a district")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 0
            BNRREQ.qcmbBxDis.Focus()
            Return True
        End If
        ' The six-character ID rule is waived when the server data type is "QDBI", where any
        ' length, even empty, passes. For example, "12345" fails on every other server type.
        ' Because And does not short-circuit, both sides are always evaluated.
        If BNRREQ.qtxtBxId.Text.Length <> 6 And _MySocketProxy.ServerDataType <> "QDBI" Then
            DisplayMsg("Invalid ID")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 0
            BNRREQ.qtxtBxId.Focus()
            Return True
        End If
        ' Both PAY615 entries are zero-padded to four characters and compared as text. This makes
        ' short numbers order by value: "95" against "100" becomes "0095" against "0100" and
        ' passes. The test applies only when PAY615 is selected. On failure tab 1 is shown.
        If BNRREQ.selectPay615 AndAlso
           BNRREQ.qtxtBxSer615F.Text.PadLeft(4, "0"c) > BNRREQ.qtxtBxSer615T.Text.PadLeft(4, "0"c) Then
            DisplayMsg("PAY615 From Vol Ded may not be greater than To Vol Ded.")
            BNRREQ.qtbCntrlReprint.SelectedIndex = 1
            BNRREQ.qtxtBxSer615F.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The PAY320/PAY322 benefit columns of a reprint: False when two combos of the group whose
    ''' names start with the prefix have the same benefit chosen (index 0 is no benefit).
    ''' </summary>
    Private Function CheckBenefit(ByVal grp As GroupBox, ByVal prefix As String) As Boolean
        ' Unlike the other checks, this returns False on a problem and shows no message, so the
        ' caller must report it. Only direct children of the group box are scanned. Combos at
        ' index 0 (no benefit) or -1 (no selection) are skipped. Example: prefixed combos at 3, 0,
        ' 3 give False, with focus on the second combo set to 3.
        Dim used As New List(Of Integer)
        For Each ctl As Control In grp.Controls
            Dim cmb As ComboBox = TryCast(ctl, ComboBox)
            If cmb Is Nothing OrElse Not cmb.Name.StartsWith(prefix) OrElse cmb.SelectedIndex < 1 Then Continue For
            If used.Contains(cmb.SelectedIndex) Then
                cmb.Focus()
                Return False
            End If
            used.Add(cmb.SelectedIndex)
        Next
        Return True
    End Function

    ''' <summary>
    ''' True (and the message shown) when both dates are set and To is before From. Used by the
    ''' panels whose date range is optional.
    ''' </summary>
    Private Function CheckDateOrder(ByVal dtFrom As TELTANORDateTimePicker2, ByVal dtTo As TELTANORDateTimePicker2) As Boolean
        ' A blank date on either side makes the range open, so there is no error. Only when both
        ' dates are set and To is earlier than From is the message shown and To given focus.
        If Not isZeroDate(dtFrom.DateOnScreen) AndAlso Not isZeroDate(dtTo.DateOnScreen) AndAlso
           dtTo.DateOnScreen < dtFrom.DateOnScreen Then
            DisplayMsg("Date To may not be less than Date From")
            dtTo.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True (message shown) when the date is blank.
    ''' </summary>
    Private Function CheckDateRequired(ByVal dt As TELTANORDateTimePicker2, ByVal caption As String) As Boolean
        ' Used for dates that must be present. Pairs with CheckDateOrder when a required range is
        ' also ordered.
        If isZeroDate(dt.DateOnScreen) Then
            DisplayMsg(caption & " is required")
            dt.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True (message shown) when the text box is blank.
    ''' </summary>
    Private Function CheckRequired(ByVal ctl As Control, ByVal caption As String) As Boolean
        ' Works on any control's Text, so text boxes and masked boxes can both be passed in. Text
        ' made only of spaces counts as blank.
        If ctl.Text.Trim = "" Then
            DisplayMsg(caption & " is required")
            ctl.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True (message shown) when the combo box has no selection, or a bound one has its blank
    ''' ("Select One ...") row selected.
    ''' </summary>
    Private Function CheckSelected(ByVal cmb As ComboBox, ByVal caption As String) As Boolean
        ' An unbound combo, one with no ValueMember, needs only an index of 0 or more. A bound
        ' combo must also have a non-blank SelectedValue, so a placeholder row with an empty value
        ' is rejected. A Nothing value counts as blank, because Trim turns it into "". Callers
        ' pass the article themselves, e.g. "a Run Type".
        If cmb.SelectedIndex < 0 OrElse (cmb.ValueMember <> "" AndAlso Trim(CStr(cmb.SelectedValue)) = "") Then
            DisplayMsg("Please select " & caption)
            cmb.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True when the date range is valid: both dates set and From not after To. With showMessage
    ''' the failing date is reported and focused. ucXPIR10 calls this before it reloads its list.
    ''' </summary>
    Public Function CheckGenericRange(ByVal dtFrom As TELTANORDateTimePicker2, ByVal dtTo As TELTANORDateTimePicker2, ByVal showMessage As Boolean) As Boolean
        ' Here True means valid, the opposite of the Check functions. The tests run From blank,
        ' then To blank, then order, and only the first failure is kept. With showMessage False
        ' the result is returned silently and nothing gets focus.
        Dim msg As String = ""
        Dim target As TELTANORDateTimePicker2 = Nothing
        If isZeroDate(dtFrom.DateOnScreen) Then
            msg = "Date From is required"
            target = dtFrom
        ElseIf isZeroDate(dtTo.DateOnScreen) Then
            msg = "Date To is required"
            target = dtTo
        ElseIf dtTo.DateOnScreen < dtFrom.DateOnScreen Then
            msg = "Date To may not be less than Date From"
            target = dtTo
        End If
        If msg = "" Then Return True
        If showMessage Then
            DisplayMsg(msg)
            target.Focus()
        End If
        Return False
    End Function

    ''' <summary>
    ''' History range of PAY328/PAY329 when the IDs are interpreted as dates: True (an error) when
    ''' From or To is not a date, or To is before From. ebyr "1" (BNRQST) allows a blank range.
    ''' </summary>
    Public Function PAY328CheckDates(ByVal txtFrom As TELTANORTextBox, ByVal txtTo As TELTANORTextBox,
                                     ByVal interpret As String, ByVal ebyr As String) As Boolean
        ' Any value other than "Y" means the history IDs are not dates, so there is nothing to
        ' check.
        If interpret <> "Y" Then Return False
        ' With ebyr "1" a fully blank range is accepted. If only one side is blank, the dates are
        ' still checked, and the blank side then fails as not a date.
        If ebyr = "1" AndAlso txtFrom.Text.Trim = "" AndAlso txtTo.Text.Trim = "" Then Return False
        ' Each side is parsed by HistoryIdToDate. That function returns a zero date when none of
        ' its three formats fits, so the tests below can use isZeroDate.
        Dim dtFrom As Date = HistoryIdToDate(txtFrom.Text)
        Dim dtTo As Date = HistoryIdToDate(txtTo.Text)
        If isZeroDate(dtFrom) Then
            DisplayMsg("History From must be a date when Interpret as Date is Y.")
            txtFrom.Focus()
            Return True
        End If
        If isZeroDate(dtTo) Then
            DisplayMsg("History To must be a date when Interpret as Date is Y.")
            txtTo.Focus()
            Return True
        End If
        ' Both IDs are now real dates, so the order test compares dates, not text. A To that falls
        ' a day before From is rejected and To gets focus.
        If dtTo < dtFrom Then
            DisplayMsg("History To may not be less than History From.")
            txtTo.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Reads a history ID typed as a date the three ways the panels' FormatDate accept it
    ''' (CCYYMMDD, the local date text, MMDDCCYY); a zero date when none fits.
    ''' </summary>
    Private Function HistoryIdToDate(ByVal id As String) As Date
        ' Three parsers are tried in turn: CCYYMMDD, then StringToDate, then MMDDCCYY. The first
        ' result that is not zero wins. An exception from any parser is swallowed, so the next
        ' format is tried. A parser that succeeds is called twice, once to test and once to
        ' return.
        Try
            If Not isZeroDate(getDateFromCCYYMMDDString(id)) Then Return getDateFromCCYYMMDDString(id)
        Catch ex As Exception
        End Try
        Try
            If Not isZeroDate(StringToDate(id)) Then Return StringToDate(id)
        Catch ex As Exception
        End Try
        Try
            If Not isZeroDate(getDateFromMMDDCCYYString(id)) Then Return getDateFromMMDDCCYYString(id)
        Catch ex As Exception
        End Try
        ' Reached only when all three parsers either threw or gave a zero date.
        Return #12/31/1899#
    End Function

    ''' <summary>
    ''' PAF100's range is optional. Only the order of two set dates is enforced.
    ''' </summary>
    Private Function CheckPAF100() As Boolean
        Return CheckDateOrder(PAF100.qdateDateFrom, PAF100.qdateDateTo)
    End Function

    ''' <summary>
    ''' A run type and the effective date are required. The Long/Step Advance run (index 1) also
    ''' needs its From/To range.
    ''' </summary>
    Private Function CheckPAF300() As Boolean
        With PAF300
            ' An index below 0 means no run type chosen. Index 0 needs only the effective date.
            ' Any index above 0 also requires both range dates, in order.
            If .qcmbRunType.SelectedIndex < 0 Then
                DisplayMsg("Please select a Run Type")
                .qcmbRunType.Focus()
                Return True
            End If
            If CheckDateRequired(.qdateEffectiveDate, "Effective Date") Then Return True
            If .qcmbRunType.SelectedIndex > 0 Then
                ' OrElse stops at the first failure, so only one message is shown and one control
                ' focused. The checks run From required, then To required, then their order.
                If CheckDateRequired(.qdateFrom, "Long/Step Advance From") OrElse
                   CheckDateRequired(.qdateTo, "Long/Step Advance To") OrElse
                   CheckDateOrder(.qdateFrom, .qdateTo) Then
                    Return True
                End If
            End If
        End With
        Return False
    End Function

    Private Function CheckPAF305() As Boolean
        With PAF305
            ' Same rules and order as CheckPAF300, applied to the PAF305 panel.
            If .qcmbRunType.SelectedIndex < 0 Then
                DisplayMsg("Please select a Run Type")
                .qcmbRunType.Focus()
                Return True
            End If
            If CheckDateRequired(.qdateEffectiveDate, "Effective Date") Then Return True
            If .qcmbRunType.SelectedIndex > 0 Then
                If CheckDateRequired(.qdateFrom, "Long/Step Advance From") OrElse
                   CheckDateRequired(.qdateTo, "Long/Step Advance To") OrElse
                   CheckDateOrder(.qdateFrom, .qdateTo) Then
                    Return True
                End If
            End If
        End With
        Return False
    End Function

    Private Function CheckPAF500() As Boolean
        With PAF500
            ' The OrElse chain short-circuits. The first failing helper shows its message, focuses
            ' its control and ends the check. The same pattern is used by the one-line checks that
            ' follow.
            Return CheckSelected(.qcmbRunType, "a Run Type") OrElse
                   CheckDateRequired(.qdateCutoff, "Cut-off date") OrElse
                   CheckDateRequired(.qdateBoard, "Board date")
        End With
    End Function

    Private Function CheckPAF510() As Boolean
        Return CheckSelected(PAF510.qcmbRunType, "a Run Type")
    End Function

    Private Function CheckPAT500() As Boolean
        With PAT500
            ' The cutoff date is checked first, then the sort.
            Return CheckDateRequired(.qdtpCutoffDate, "Cutoff Date") OrElse CheckSelected(.qcmbSort, "a Sort")
        End With
    End Function

    Private Function CheckPAT510() As Boolean
        With PAT510
            Return CheckDateRequired(.qdtpCutoffDate, "Cutoff Date") OrElse CheckSelected(.qcmbSort, "a Sort")
        End With
    End Function

    ''' <summary>
    ''' District, the combos the command reads, the history range (as dates when interpreted) and at
    ''' least one history file in the list.
    ''' </summary>
    Private Function CheckPAY328() As Boolean
        With PAY328
            ' Tab 0 is brought forward before the checks, so a control on that tab that gets focus
            ' is visible.
            .tabctrlReports.SelectedIndex = 0
            ' Every combo is checked before the dates. This guarantees qcmbInterpretDate has a
            ' selection when its SelectedValue is read next.
            If CheckSelected(.qcmbDistrict, "a district") OrElse CheckSelected(.qcmbBxSort, "a sort option") OrElse
               CheckSelected(.qcmbIncludeCancelled, "Include Cancelled") OrElse
               CheckSelected(.qcmbDetailLevel, "a detail level") OrElse
               CheckSelected(.qcmbInterpretDate, "Interpret as Date") Then
                Return True
            End If
            ' The third character of usersecBNRQST is passed as ebyr, so that text needs at least
            ' three characters. When it is "1", a blank history range is allowed.
            If PAY328CheckDates(.qtxtHistoryFrom, .qtxtHistoryTo, .qcmbInterpretDate.SelectedValue.ToString, .usersecBNRQST.Substring(2, 1)) Then
                Return True
            End If
            ' Even with a valid range, the job needs at least one history file name in the grid.
            ' Focus moves to the list button that fills it.
            If Not HasHistoryFile(.qgrdFiles) Then
                DisplayMsg("At least one history file must be listed.")
                .qbttnListFiles.Focus()
                Return True
            End If
        End With
        Return False
    End Function

    Private Function CheckPAY329() As Boolean
        With PAY329
            ' Same rules as CheckPAY328 except that there is no sort combo, and tab 0 is not
            ' selected first.
            If CheckSelected(.qcmbDistrict, "a district") OrElse
               CheckSelected(.qcmbIncludeCancelled, "Include Cancelled") OrElse
               CheckSelected(.qcmbDetailLevel, "a detail level") OrElse
               CheckSelected(.qcmbInterpretDate, "Interpret as Date") Then
                Return True
            End If
            If PAY328CheckDates(.qtxtHistoryFrom, .qtxtHistoryTo, .qcmbInterpretDate.SelectedValue.ToString, .usersecBNRQST.Substring(2, 1)) Then
                Return True
            End If
            If Not HasHistoryFile(.qgrdFiles) Then
                DisplayMsg("At least one history file must be listed.")
                .qbttnListFiles.Focus()
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' True when any cell of the 16 x 7 history-file grid holds a name.
    ''' </summary>
    Private Function HasHistoryFile(ByVal grid As TELTANORGridNET) As Boolean
        ' Walks every cell of the grid, using its own row and column counts, and stops at the
        ' first cell with non-blank text. An empty grid returns False.
        For r As Integer = 0 To grid.RowCount - 1
            For c As Integer = 0 To grid.ColumnCount - 1
                Dim v As Object = grid.Item(c, r).Value
                If v IsNot Nothing AndAlso v.ToString.Trim <> "" Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' The history file is named by month (01-12), two-digit year and the ID digit.
    ''' </summary>
    Private Function CheckPAY652() As Boolean
        With PAY652
            ' The employee selection is checked first, then month, year, ID digit and the optional
            ' date range.
            If CheckSelected(.qcmbSelectEmp, "which employees") Then Return True
            ' The month must be numeric and between 1 and 12. "3" and "03" pass; "0" and "13"
            ' fail. OrElse keeps Val from being reached on non-numeric text.
            If Not IsNumeric(.qtxtMM.Text) OrElse Val(.qtxtMM.Text) < 1 OrElse Val(.qtxtMM.Text) > 12 Then
                DisplayMsg("History File month must be 01 to 12")
                .qtxtMM.Focus()
                Return True
            End If
            ' Two characters after trimming, and numeric: "24" passes, while "5" and "2024" fail.
            If .qtxtYY.Text.Trim.Length <> 2 OrElse Not IsNumeric(.qtxtYY.Text) Then
                DisplayMsg("History File year must be two digits")
                .qtxtYY.Focus()
                Return True
            End If
            If CheckRequired(.qtxtHistoryIDDigit, "History File ID") Then Return True
            ' The date range is optional here. Only two set dates in the wrong order are rejected.
            Return CheckDateOrder(.qdateFrom, .qdateTo)
        End With
    End Function

    Private Function CheckPAY698() As Boolean
        With PAY698
            ' Unlike CheckPAY652, both dates are required here before their order is checked.
            Return CheckSelected(.qcmbMode, "a report option") OrElse
                   CheckDateRequired(.qdtpFromDate, "From Date") OrElse
                   CheckDateRequired(.qdtpToDate, "To Date") OrElse
                   CheckDateOrder(.qdtpFromDate, .qdtpToDate)
        End With
    End Function

    Private Function CheckPAY9SB() As Boolean
        With PAY9SB
            If CheckSelected(.qcmbMode, "a Run Option") Then Return True
            ' Both history dates are required and must be in order. Then the two-digit fiscal year
            ' is checked in the same way as CheckFiscalYear.
            If CheckDateRequired(.qdateHistoryFrom, "Vol-Ded History Date From") OrElse
               CheckDateRequired(.qdateHistoryTo, "Vol-Ded History Date To") OrElse
               CheckDateOrder(.qdateHistoryFrom, .qdateHistoryTo) Then
                Return True
            End If
            If .qtxtFiscalYear.Text.Trim.Length <> 2 OrElse Not IsNumeric(.qtxtFiscalYear.Text) Then
                DisplayMsg("Fiscal Year must be two digits")
                .qtxtFiscalYear.Focus()
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' The position effective date is typed as mmddyy.
    ''' </summary>
    Private Function CheckPAYCCD() As Boolean
        With PAYCCD
            Dim eff As String = .txtEffDate.Text.Trim
            ' Six digits are split into mm/dd/yy and passed to IsDate, which reads them under the
            ' current culture. For example, "023099" becomes "02/30/99" and is rejected. OrElse
            ' makes sure Substring runs only on six-character text.
            If eff.Length <> 6 OrElse Not IsNumeric(eff) OrElse
               Not IsDate(eff.Substring(0, 2) & "/" & eff.Substring(2, 2) & "/" & eff.Substring(4, 2)) Then
                DisplayMsg("Enter the Position Effective Date as mmddyy")
                .txtEffDate.Focus()
                Return True
            End If
            ' The effective date is checked before the three combos, so a bad date is reported
            ' first.
            Return CheckSelected(.cboSort, "a Report Sort Option") OrElse CheckSelected(.cboMode, "a Report Mode") OrElse
                   CheckSelected(.cboMasking, "SSN Masking")
        End With
    End Function

    Private Function CheckPAYUIL() As Boolean
        With PAYUIL
            ' Frequency is checked before the ID type.
            Return CheckSelected(.cboFrequency, "a Frequency") OrElse CheckSelected(.cboIDType, "SSN or EmpID")
        End With
    End Function

#End Region

#Region " Checks (PCN, PTA, PY, PYB, PYC, SBF, SEN, SMF, SML, XPI) "

    ''' <summary>
    ''' Both report dates are required and in order; every sort entry must be a known field.
    ''' </summary>
    Private Function CheckPYREPT() As Boolean
        With PYREPT
            ' Tab 0 is shown first, because the date pickers and the first sort boxes are reached
            ' from there.
            .tabctrlReports.SelectedIndex = 0
            If CheckDateRequired(.qdateStart, "Start Date") OrElse CheckDateRequired(.qdateEnd, "End Date") OrElse
               CheckDateOrder(.qdateStart, .qdateEnd) Then
                Return True
            End If
            ' All sixteen sort boxes are checked by CheckPYREPTSort. Find(...)(0) assumes each box
            ' from qtxtSort1 to qtxtSort16 exists on the panel.
            For i As Integer = 1 To 16
                Dim box As Control = .Controls.Find("qtxtSort" & i.ToString, True)(0)
                If Not CheckPYREPTSort(box.Text) Then
                    DisplayMsg("Invalid Sort value")
                    ' Boxes 1 to 5 sit on tab 0 and boxes 6 to 16 on tab 1. The tab holding the
                    ' bad box is shown before it takes focus.
                    .tabctrlReports.SelectedIndex = If(i > 5, 1, 0)
                    box.Focus()
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>
    ''' A report cycle and at least one checked report are required.
    ''' </summary>
    Private Function CheckPYCSUB() As Boolean
        With PYCSUB
            ' EndEdit commits a check box cell still being edited. Without it, a report ticked
            ' just before Submit could read as unchecked.
            .qgrdReports.EndEdit()
            If CheckSelected(.qcmbRepCycle, "a report cycle") Then Return True
            For i As Integer = 0 To .qgrdReports.RowCount - 1
                Dim v As Object = .qgrdReports.Item(0, i).Value
                ' The first checked row ends the check with False, meaning no error. Falling out
                ' of the loop means nothing was checked.
                If v IsNot Nothing AndAlso CBool(v) Then Return False
            Next
            DisplayMsg("You must select at least one (1) report")
            .qgrdReports.Focus()
        End With
        Return True
    End Function

    Private Function CheckPY1011() As Boolean
        With PY1011
            ' The year must be two numeric characters after trimming. Then a pay period must be
            ' chosen.
            If .qtxtYear.Text.Trim.Length <> 2 OrElse Not IsNumeric(.qtxtYear.Text) Then
                DisplayMsg("Year must be two digits")
                .qtxtYear.Focus()
                Return True
            End If
            Return CheckSelected(.cmbPayPeriod, "a Pay Period")
        End With
    End Function

    ''' <summary>
    ''' True (message shown) unless the fiscal year box holds two digits.
    ''' </summary>
    Private Function CheckFiscalYear(ByVal box As Control) As Boolean
        ' Shared by the PYB and PTA checks. "24" passes; "4", "024" and "2A" fail.
        If box.Text.Trim.Length <> 2 OrElse Not IsNumeric(box.Text) Then
            DisplayMsg("Fiscal Year must be two digits")
            box.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' True (message shown) when both batch numbers are entered and From is after To.
    ''' </summary>
    Private Function CheckBatchRange(ByVal txtFrom As Control, ByVal txtTo As Control) As Boolean
        ' Both batch numbers are optional. When both are present they are zero-padded to four
        ' characters and compared as text. For example, From "9" and To "12" become "0009" and
        ' "0012" and pass.
        If txtFrom.Text.Trim <> "" AndAlso txtTo.Text.Trim <> "" AndAlso
           txtFrom.Text.Trim.PadLeft(4, "0"c) > txtTo.Text.Trim.PadLeft(4, "0"c) Then
            DisplayMsg("Batch From may not be greater than Batch To")
            txtFrom.Focus()
            Return True
        End If
        Return False
    End Function

    Private Function CheckPYB000() As Boolean
        ' PYB000 needs only its two-digit fiscal year.
        Return CheckFiscalYear(PYB000.qtxtBxYr)
    End Function

    Private Function CheckPYB010() As Boolean
        With PYB010
            Return CheckFiscalYear(.qtxtBxYr) OrElse CheckSelected(.qcmbMode, "which batches") OrElse
                   CheckBatchRange(.txtBatchFrom, .txtBatchTo)
        End With
    End Function

    Private Function CheckPYB200() As Boolean
        With PYB200
            ' Checks run fiscal year, sort, transaction option, batch range, then the optional
            ' transaction date range. The first failure stops the chain.
            Return CheckFiscalYear(.qtxtBxYr) OrElse CheckSelected(.qcmbSort, "a Sort") OrElse
                   CheckSelected(.qcmbOption, "which transactions") OrElse
                   CheckBatchRange(.txtBatchFrom, .txtBatchTo) OrElse
                   CheckDateOrder(.qdateTransactionFrom, .qdateTransactionTo)
        End With
    End Function

    Private Function CheckPYB400() As Boolean
        With PYB400
            ' This panel's fiscal year box is txtFiscalYear, not qtxtBxYr as on the other PYB
            ' panels.
            Return CheckFiscalYear(.txtFiscalYear) OrElse CheckSelected(.qcmbLoadOption, "a Load Option") OrElse
                   CheckSelected(.qcmbPaySchedule, "a Pay Schedule")
        End With
    End Function

    Private Function CheckPTA200() As Boolean
        With PTA200
            ' Both dates are required here before their order is checked.
            Return CheckSelected(.qcmbTransactionType, "a Transaction Type") OrElse CheckSelected(.qcmbSite, "a Site") OrElse
                   CheckDateRequired(.qdateStart, "Start Date") OrElse CheckDateRequired(.qdateEnd, "End Date") OrElse
                   CheckDateOrder(.qdateStart, .qdateEnd)
        End With
    End Function

    Private Function CheckPTA210() As Boolean
        With PTA210
            ' A batch is required, as free text. Its content is not checked.
            Return CheckSelected(.qcmbTransactionType, "a Transaction Type") OrElse CheckSelected(.qcmbSite, "a Site") OrElse
                   CheckRequired(.txtBatch, "Batch")
        End With
    End Function

    Private Function CheckPTA400() As Boolean
        With PTA400
            ' The report option is checked before the fiscal year and the batch.
            Return CheckSelected(.qcmbOption, "a Report Option") OrElse CheckFiscalYear(.qtxtYear) OrElse
                   CheckRequired(.txtBatch, "Batch")
        End With
    End Function

    Private Function CheckPTA910() As Boolean
        With PTA910
            ' Both batch numbers are required, so the range check always compares two values.
            Return CheckRequired(.qtxtFrom, "Batch From") OrElse CheckRequired(.qtxtTo, "Batch To") OrElse
                   CheckBatchRange(.qtxtFrom, .qtxtTo)
        End With
    End Function

    Private Function CheckSEN100() As Boolean
        With SEN100
            ' The report date range and the extract date range are both optional. Each is checked
            ' only for order, report range first.
            Return CheckSelected(.CboReportType, "a Report Type") OrElse CheckSelected(.CboSortBy, "a Sort") OrElse
                   CheckSelected(.CboIncludeTerm, "Include Terminated") OrElse CheckSelected(.CboPrint, "a Print option") OrElse
                   CheckDateOrder(.DtpRptDateFrom, .DtpRptDateTo) OrElse CheckDateOrder(.DtpExtDateFrom, .DtpExtDateTo)
        End With
    End Function

    ''' <summary>
    ''' Tested with Not in Submit: True when the entries are valid.
    ''' </summary>
    Private Function CheckSEN200() As Boolean
        ' Each failure below returns False, since Submit treats False as invalid. Falling through
        ' to the end gives True.
        With SEN200
            If .qtxtBxYr.Text.Trim.Length <> 2 OrElse Not IsNumeric(.qtxtBxYr.Text) Then
                DisplayMsg("Year must be two digits")
                .qtxtBxYr.Focus()
                Return False
            End If
            If CheckDateRequired(.qdateEffectiveDate, "Effective Date") Then Return False
            ' The termination date is required only when terminated employees are included.
            If .qchkIncludeTerm.Checked AndAlso CheckDateRequired(.qdateTermDate, "Termination Date") Then Return False
            ' Ten From/To job code pairs. A pair is checked only when both sides are filled, and
            ' the trimmed texts are compared as plain text with no padding. For example, "A10"
            ' against "A05" is rejected. Find(...)(0) assumes every box exists.
            For i As Integer = 1 To 10
                Dim jcFrom As Control = .Controls.Find("qtxtJobCodeFrom" & i.ToString, True)(0)
                Dim jcTo As Control = .Controls.Find("qtxtJobCodeTo" & i.ToString, True)(0)
                If jcFrom.Text.Trim <> "" AndAlso jcTo.Text.Trim <> "" AndAlso jcFrom.Text.Trim > jcTo.Text.Trim Then
                    DisplayMsg("Job Code From may not be greater than Job Code To")
                    jcFrom.Focus()
                    Return False
                End If
            Next
        End With
        Return True
    End Function

    Private Function CheckSMF100() As Boolean
        Return CheckSelected(SMF100.qcmbRunMode, "a Run Mode")
    End Function

    ''' <summary>
    ''' SMFBMR has only a report title; nothing can be wrong.
    ''' </summary>
    Private Function CheckSMFBMR() As Boolean
        ' Always False, so Submit never stops on SMFBMR.
        Return False
    End Function

    Private Function CheckSMLOAD() As Boolean
        With SMLOAD
            ' The file name is checked first, then the two option combos.
            Return CheckRequired(.qtxtBxFile, "Recon File Name") OrElse
                   CheckSelected(.qcmbDeleteExisting, "Delete Existing Entries") OrElse
                   CheckSelected(.qcmbBlankEmp, "the blank status report option")
        End With
    End Function

    Private Function CheckSBFDTR() As Boolean
        With SBFDTR
            ' Both dates are required, then their order.
            Return CheckDateRequired(.qdateFrom, "Date From") OrElse CheckDateRequired(.qdateTo, "Date To") OrElse
                   CheckDateOrder(.qdateFrom, .qdateTo)
        End With
    End Function

    Private Function CheckSBFUPL() As Boolean
        With SBFUPL
            ' The load option is checked before the dates, so its message comes first when both
            ' are missing.
            Return CheckSelected(.qcmbLoadOption, "a Load Option") OrElse
                   CheckDateRequired(.qdateFrom, "Date From") OrElse CheckDateRequired(.qdateTo, "Date To") OrElse
                   CheckDateOrder(.qdateFrom, .qdateTo)
        End With
    End Function

    ''' <summary>
    ''' A valid pay-date range, a report or a file (with its name), and at least one selected header.
    ''' </summary>
    Private Function CheckXPIR10() As Boolean
        With XPIR10
            ' CheckGenericRange returns True for a valid range, so its result is negated to fit
            ' the Check convention. It shows its own message and focus.
            If Not CheckGenericRange(.qdtpPayDateFrom, .qdtpPayDateTo, True) Then Return True
            ' At least one output must be chosen. Choosing both is allowed.
            If Not .qchkCreateReport.Checked AndAlso Not .qchkCreateFile.Checked Then
                DisplayMsg("Select Create Report and/or Create File")
                .qchkCreateReport.Focus()
                Return True
            End If
            ' A file name is required only when a file will be created.
            If .qchkCreateFile.Checked AndAlso CheckRequired(.qtxtFileName, "File Name") Then Return True
            If CheckSelected(.qcmbSort, "a Sort") OrElse CheckSelected(.qcmbReportType, "a Report Type") OrElse
               CheckSelected(.qcmbBxSsnMask, "a SSN Mask") Then Return True
            ' The first checked payroll row ends with False, meaning no error. The message after
            ' the loop is reached only when no row is checked.
            For i As Integer = 0 To .grdResults.RowCount - 1
                Dim v As Object = .grdResults.Item(0, i).Value
                If v IsNot Nothing AndAlso CBool(v) Then Return False
            Next
            DisplayMsg("You must select at least one (1) payroll")
            .grdResults.Focus()
        End With
        Return True
    End Function

    Private Function CheckXPI200() As Boolean
        ' Only the presence of a payroll ID is checked, not its format.
        Return CheckRequired(XPI200.txtPayrollID, "Payroll ID")
    End Function

    Private Function CheckXPI410() As Boolean
        With XPI410
            ' The payroll ID is checked first, then the three combos in screen order.
            Return CheckRequired(.txtPayrollID, "Payroll ID") OrElse CheckSelected(.qcmbSort, "a Sort Sequence") OrElse
                   CheckSelected(.qcmbDetailOption, "a Detail Option") OrElse CheckSelected(.qcmbRollup, "a Roll Up Option")
        End With
    End Function

#End Region

#Region " Presets: payroll pre-lists and reprints "

    ''' <summary>
    ''' Text boxes of the payroll pre-list panels stored under a tag of their own: the same pairs
    ''' RetrievePaysub1 reads back.
    ''' </summary>
    Private Shared ReadOnly PaysubTextTags As String() = {
        "MaxPay", "qtxtBoxMaxPay", "NameFrom", "qtxtBoxNameFrom", "NameTo", "qtxtBoxNameTo",
        "CtrlGrp1", "qtxtBoxCtrlGrp1", "CtrlGrp2", "qtxtBoxCtrlGrp2", "CtrlGrp3", "qtxtBoxCtrlGrp3",
        "CtrlGrp4", "qtxtBoxCtrlGrp4", "CtrlGrp5", "qtxtBoxCtrlGrp5",
        "PayCode1", "qtxtBoxPayCode1", "PayCode2", "qtxtBoxPayCode2", "PayCode3", "qtxtBoxPayCode3",
        "PayCode4", "qtxtBoxPayCode4", "PayCode5", "qtxtBoxPayCode5",
        "PayLoc1", "qtxtBoxPayLocation1", "PayLoc2", "qtxtBoxPayLocation2", "PayLoc3", "qtxtBoxPayLocation3",
        "PayLoc4", "qtxtBoxPayLocation4", "PayLoc5", "qtxtBoxPayLocation5",
        "Ret1", "qtxtBoxRet1", "Ret2", "qtxtBoxRet2", "Ret3", "qtxtBoxRet3", "Ret4", "qtxtBoxRet4", "Ret5", "qtxtBoxRet5",
        "Group", "qtxtBoxGrp",
        "SSN1F", "qtxtBxSSN1F", "SSN1S", "qtxtBxSSN1S", "SSN1T", "qtxtBxSSN1T",
        "SSN2F", "qtxtBxSSN2F", "SSN2S", "qtxtBxSSN2S", "SSN2T", "qtxtBxSSN2T",
        "SSN3F", "qtxtBxSSN3F", "SSN3S", "qtxtBxSSN3S", "SSN3T", "qtxtBxSSN3T",
        "SSN4F", "qtxtBxSSN4F", "SSN4S", "qtxtBxSSN4S", "SSN4T", "qtxtBxSSN4T",
        "SSN5F", "qtxtBxSSN5F", "SSN5S", "qtxtBxSSN5S", "SSN5T", "qtxtBxSSN5T",
        "PayType1", "qtxtBxPayType1", "PayType2", "qtxtBxPayType2", "PayType3", "qtxtBxPayType3",
        "PayType4", "qtxtBxPayType4", "PayType5", "qtxtBxPayType5", "PayType6", "qtxtBxPayType6",
        "PayType7", "qtxtBxPayType7", "PayType8", "qtxtBxPayType8", "PayType9", "qtxtBxPayType9",
        "PayType0", "qtxtBxPayType10",
        "Error1", "qtxtBxError1", "Error2", "qtxtBxError2", "Error3", "qtxtBxError3", "Error4", "qtxtBxError4",
        "Error5", "qtxtBxError5", "Error6", "qtxtBxError6", "Error7", "qtxtBxError7", "Error8", "qtxtBxError8",
        "Error9", "qtxtBxError9", "Error10", "qtxtBxError10",
        "CmtType1", "qtxtBxCmtType1", "CmtType2", "qtxtBxCmtType2", "CmtType3", "qtxtBxCmtType3",
        "CmtType4", "qtxtBxCmtType4", "CmtType5", "qtxtBxCmtType5", "CmtType6", "qtxtBxCmtType6",
        "CmtType7", "qtxtBxCmtType7", "CmtType8", "qtxtBxCmtType8", "CmtType9", "qtxtBxCmtType9",
        "CmtType0", "qtxtBxCmtType10",
        "310Year", "qtxtYear", "Ser225Fr", "qtxtBxSer320", "Ser225To", "qtxtBxArr320", "Ser225Fl", "qtxtRCA320File",
        "Ser615Fr", "qtxtBxSer615F", "Ser615Ft", "qtxtBxSer615T", "Ser600Fr", "qtxtBxSer600F", "Ser600Ft", "qtxtBxSer600T",
        "SnapName", "qtxtBxSnapName", "SnapDesc", "qtxtBxSnapDesc"}

    ''' <summary>
    ''' Combo boxes stored by position, check boxes as True/False and date pickers as the date on
    ''' screen, under the tags RetrievePaysub1 reads.
    ''' </summary>
    Private Shared ReadOnly PaysubIndexTags As String() = {
        "510Sort", "qcmbBx510Sort", "512Sort", "qcmbBx512Sort", "250Sort", "qcmbBx250Sort",
        "RCA500St", "qcmbBxRCA500Sort", "Com", "qcmbBxCom", "310Month", "qcboMonth", "310MnID", "qcboMonthID"}
    ''' <summary>
    ''' Like the other tag tables, entries come in pairs: the tag name at even positions, the
    ''' control name at odd ones. The save and retrieve loops step by two and read positions i and
    ''' i+1.
    ''' </summary>
    Private Shared ReadOnly PaysubCheckTags As String() = {
        "BalCont", "qchkBalContract", "PrintDed", "qcbxPrintDeduction", "SupDtl", "qchkSuppressPPO", "OverWrit", "qchkOverwrite"}
    ''' <summary>
    ''' These are date pickers. Their DateOnScreen is saved as text, and the retrieve reads it back
    ''' with CDate.
    ''' </summary>
    Private Shared ReadOnly PaysubDateTags As String() = {
        "AudDate", "qdtScreenAudit", "DatCmtFr", "qdtTmPckrCmtFrom", "DatCmtTo", "qdtTmPckrCmtTo",
        "Dat215Fr", "qdtTmPckrSer310F", "Dat215To", "qdtTmPckrSer310T", "DatArFr", "qdtTmPckrArFrom", "DatArTo", "qdtTmPckrArTo"}
    ''' <summary>
    ''' Unlike PaysubIndexTags, these combos are stored by SelectedValue. A restore therefore does
    ''' not depend on the order of the list items.
    ''' </summary>
    Private Shared ReadOnly PaysubValueTags As String() = {
        "StubSel", "cboStubSelection", "LobBrk", "cboLocationBreak", "BankInfo", "cboBankInfo", "Supp", "cboSuppression"}

    ''' <summary>
    ''' Searches nested containers and returns the first control with the name, or Nothing when none
    ''' is found. The save loops use Nothing to skip controls that a panel lacks. The retrieve loops
    ''' rely on the resulting cast error being caught.
    ''' </summary>
    Private Shared Function FindControl(ByVal panel As Control, ByVal name As String) As Control
        Dim found() As Control = panel.Controls.Find(name, True)
        If found.Length = 0 Then Return Nothing
        Return found(0)
    End Function

    ''' <summary>
    ''' The first two tabs of a pre-list panel: districts (when tab 0 is in use), action, range,
    ''' year, pay name, dates and title.
    ''' </summary>
    Private Sub AddPaysubHeaderTags(ByVal panel As ucPaysub)
        With panel
            ' Saved even when tab 0 is disabled, so the check box state is always kept.
            Preset.AddBulkTagValue("SaveDist", .qckSaveDistricts.Checked.ToString, False)
            ' District rows are saved only while tab 0 is enabled, as Dist0 upward from column 0.
            ' A Nothing cell is skipped without a tag. RetrievePayshc stops reading at the first
            ' missing or blank tag.
            If .qtbCntrlPaySub1.TabPages.Item(0).Enabled Then
                For i As Integer = 0 To .qgrdNtDistrict.RowCount - 1
                    Dim v As Object = .qgrdNtDistrict.Item(0, i).Value
                    If v IsNot Nothing Then Preset.AddBulkTagValue("Dist" & i.ToString, v.ToString, False)
                Next
            End If
            ' These combos are stored by position, so a restore puts back the same item only while
            ' the list keeps the same order.
            Preset.AddBulkTagValue("Action", .qcmbBxAction.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("From", .qcmbBxFrom.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("To", .qcmbBxTo.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("PayName", .qcmbBxPayName.SelectedIndex.ToString, False)
            ' Dates are stored as DateOnScreen text and read back with CDate. Both conversions use
            ' the current culture.
            Preset.AddBulkTagValue("PayDate", .qdtpPayDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("EndDate", .qdtpEndDate.DateOnScreen.ToString, False)
        End With
    End Sub

    ''' <summary>
    ''' Everything RetrievePaysub1 reads back, for PAYSUB and PAYSHC (which share the panel).
    ''' </summary>
    Private Sub SavePaysubFamily(ByVal panel As ucPaysub, ByVal program As String)
        ' The header tags are added first. Every AddBulkTagValue call only stages a tag, and
        ' nothing is written until SaveBulkTags at the end.
        AddPaysubHeaderTags(panel)
        With panel
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle3.Text, False)
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            ' Commits a report check box still being edited, so its current state is saved.
            .qgrdNtLstRpt.EndEdit()
            ' Three columns per row, stored as Grid, then column number plus one, then row number.
            ' Column 0 of row 12 becomes "Grid112", column 1 of row 1 becomes "Grid21". A Nothing
            ' cell is saved as "".
            For c As Integer = 0 To .qgrdNtLstRpt.RowCount - 1
                For col As Integer = 0 To 2
                    Dim v As Object = .qgrdNtLstRpt(col, c).Value
                    Preset.AddBulkTagValue("Grid" & (col + 1).ToString & CStr(c), If(v Is Nothing, "", v.ToString), False)
                Next
            Next
            ' Pairs whose control is not on this panel are skipped, which lets the same table
            ' serve panels of the family with different boxes.
            For i As Integer = 0 To PaysubTextTags.Length - 1 Step 2
                Dim ctl As Control = FindControl(panel, PaysubTextTags(i + 1))
                If ctl IsNot Nothing Then Preset.AddBulkTagValue(PaysubTextTags(i), ctl.Text, False)
            Next
            For i As Integer = 0 To PaysubIndexTags.Length - 1 Step 2
                Dim cmb As ComboBox = TryCast(FindControl(panel, PaysubIndexTags(i + 1)), ComboBox)
                If cmb IsNot Nothing Then Preset.AddBulkTagValue(PaysubIndexTags(i), cmb.SelectedIndex.ToString, False)
            Next
            For i As Integer = 0 To PaysubCheckTags.Length - 1 Step 2
                Dim chk As CheckBox = TryCast(FindControl(panel, PaysubCheckTags(i + 1)), CheckBox)
                If chk IsNot Nothing Then Preset.AddBulkTagValue(PaysubCheckTags(i), chk.Checked.ToString, False)
            Next
            For i As Integer = 0 To PaysubDateTags.Length - 1 Step 2
                Dim dtp As TELTANORDateTimePicker2 = TryCast(FindControl(panel, PaysubDateTags(i + 1)), TELTANORDateTimePicker2)
                If dtp IsNot Nothing Then Preset.AddBulkTagValue(PaysubDateTags(i), dtp.DateOnScreen.ToString, False)
            Next
            For i As Integer = 0 To PaysubValueTags.Length - 1 Step 2
                Dim cmb As ComboBox = TryCast(FindControl(panel, PaysubValueTags(i + 1)), ComboBox)
                ' Combos with no SelectedValue are not saved. On retrieve their tag is then empty,
                ' which leaves the combo as loaded.
                If cmb IsNot Nothing AndAlso cmb.SelectedValue IsNot Nothing Then
                    Preset.AddBulkTagValue(PaysubValueTags(i), cmb.SelectedValue.ToString, False)
                End If
            Next
            ' Exactly ten Screen tags are written. Slots beyond what GetValues returned, or
            ' Nothing slots, are stored as "", so the retrieve always finds Screen0 to Screen9.
            Dim screens() As String = .UcMFScreens1.GetValues(False)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Screen" & i.ToString, If(i < screens.Length AndAlso screens(i) IsNot Nothing, screens(i), ""), False)
            Next
        End With
        ' All presets in this file use section "00" and key "0001". The program name argument
        ' keeps PAYSUB and PAYSHC apart.
        Preset.SaveBulkTags(PresetSystem, program, "00", "0001")
    End Sub

    Public Sub SavePaysub1()
        SavePaysubFamily(PAYSUB1, "PAYSUB")
    End Sub

    Public Sub SavePayshc()
        ' PAYSHC shares the panel layout with PAYSUB but is filed under its own program name.
        SavePaysubFamily(PAYSHC, "PAYSHC")
    End Sub

    ''' <summary>
    ''' PAYSLP keeps only the tabs RetrievePAYSLP reads: action, year, pay name, dates and title.
    ''' </summary>
    Public Sub SavePayslp()
        With PAYSLP
            ' Only six tags are written: no districts, grid, code boxes or screens.
            Preset.AddBulkTagValue("Action", .qcmbBxAction.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("PayName", .qcmbBxPayName.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayDate", .qdtpPayDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("EndDate", .qdtpEndDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle3.Text, False)
        End With
        Preset.SaveBulkTags(PresetSystem, "PAYSLP", "00", "0001")
    End Sub

    ''' <summary>
    ''' The tags RetrievePay500 reads.
    ''' </summary>
    Public Sub SavePay500()
        With PAY500
            ' PAY500 keeps the header combos, but not the end date or the district grid.
            Preset.AddBulkTagValue("Action", .qcmbBxAction.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("From", .qcmbBxFrom.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("To", .qcmbBxTo.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("PayName", .qcmbBxPayName.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayDate", .qdtpPayDate.DateOnScreen.ToString, False)
            For i As Integer = 0 To PaysubTextTags.Length - 1 Step 2
                ' Only text pairs whose control name starts with "qtxtBox" or "qtxtBxSSN" are
                ' kept. So "qtxtBoxPayCode3" and "qtxtBxSSN2F" are saved, while "qtxtBxPayType3"
                ' and "qtxtBxError1" are not.
                If PaysubTextTags(i + 1).StartsWith("qtxtBox") OrElse PaysubTextTags(i + 1).StartsWith("qtxtBxSSN") Then
                    Dim ctl As Control = FindControl(PAY500, PaysubTextTags(i + 1))
                    If ctl IsNot Nothing Then Preset.AddBulkTagValue(PaysubTextTags(i), ctl.Text, False)
                End If
            Next
            Preset.AddBulkTagValue("BalCont", .qchkBalContract.Checked.ToString, False)
            ' The title comes from qtxtBxRpTitle500, and the sort from PAY500's own combo. They
            ' are stored under "Title" and "Sort".
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle500.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBx500Sort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("RptZero", .qchkReportZero.Checked.ToString, False)
        End With
        Preset.SaveBulkTags(PresetSystem, "PAY500", "00", "0001")
    End Sub

    ''' <summary>
    ''' Restores a PAYSHC preset the way RetrievePaysub1 restores PAYSUB. ucPaysub calls it again
    ''' when tab 2 is entered after a retrieve, once the report list is loaded.
    ''' </summary>
    Public Sub RetrievePayshc()
        ' Nothing is changed when no PAYSHC preset is stored.
        If Not Preset.GetBulkTags(PresetSystem, "PAYSHC", "00", "0001") Then Exit Sub
        With PAYSHC
            Try
                .qckSaveDistricts.Checked = CBool(Preset.BulkTagsValue("SaveDist", "False"))
            Catch ex As Exception
            End Try
            ' Districts are rebuilt only while tab 0 is enabled. Dist0, Dist1 and so on are read
            ' until the first blank or missing tag.
            If .qtbCntrlPaySub1.TabPages.Item(0).Enabled Then
                Dim Dt As New DataTable("District")
                Dt.Columns.Add("District")
                Dim i As Integer = 0
                Do
                    Dim district As String = Preset.BulkTagsValue("Dist" & i.ToString, "")
                    If district Is Nothing OrElse district.Trim = "" Then Exit Do
                    Dt.Rows.Add(district)
                    i += 1
                Loop
                .qgrdNtDistrict.DataSource = Dt
                ' A separate copy of the table is kept in _dtDistrictExcl, so later edits to the
                ' grid's table do not change it.
                ._dtDistrictExcl = Dt.Copy()
            End If
            For Each pair As String() In {New String() {"Action", "qcmbBxAction"}, New String() {"From", "qcmbBxFrom"}, New String() {"To", "qcmbBxTo"}}
                Try
                    ' A blank tag makes CInt throw, and a stale position makes SelectedIndex
                    ' throw. Either is caught, so the combo keeps its current item.
                    CType(FindControl(PAYSHC, pair(1)), ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue(pair(0), ""))
                Catch ex As Exception
                End Try
            Next
            .qtxtBxYr.Text = Preset.BulkTagsValue("Year", "")
            ' The pay name list is reloaded for the restored year before the saved PayName
            ' position is applied. With a blank year the list is left as it is.
            If .qtxtBxYr.Text <> "" Then .LoadPayNameField()
            Try
                .qcmbBxPayName.SelectedIndex = CInt(Preset.BulkTagsValue("PayName", ""))
            Catch ex As Exception
            End Try
            Try
                ' Both dates share one Try. If PayDate fails to convert, EndDate is not restored
                ' either.
                .qdtpPayDate.Value = CDate(Preset.BulkTagsValue("PayDate", ""))
                .qdtpEndDate.Value = CDate(Preset.BulkTagsValue("EndDate", ""))
            Catch ex As Exception
            End Try
            .qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title", "")
            Try
                .qcmbBxSsnMask.SelectedIndex = CInt(Preset.BulkTagsValue("SSNMask", ""))
            Catch ex As Exception
            End Try
            ' Only rows present in the report list are filled. When the list is not loaded yet
            ' there are none, which is why ucPaysub calls this again after loading it.
            For c As Integer = 0 To .qgrdNtLstRpt.RowCount - 1
                Try
                    .qgrdNtLstRpt(0, c).Value = Preset.BulkTagsValue("Grid1" & CStr(c), "")
                    .qgrdNtLstRpt(1, c).Value = Preset.BulkTagsValue("Grid2" & CStr(c), "")
                    .qgrdNtLstRpt(2, c).Value = Preset.BulkTagsValue("Grid3" & CStr(c), "")
                Catch ex As Exception
                End Try
            Next
            ' Every text pair whose control exists is overwritten. A missing tag gives "", which
            ' clears the box.
            For i As Integer = 0 To PaysubTextTags.Length - 1 Step 2
                Dim ctl As Control = FindControl(PAYSHC, PaysubTextTags(i + 1))
                If ctl IsNot Nothing Then ctl.Text = Preset.BulkTagsValue(PaysubTextTags(i), "")
            Next
            For i As Integer = 0 To PaysubIndexTags.Length - 1 Step 2
                Try
                    CType(FindControl(PAYSHC, PaysubIndexTags(i + 1)), ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue(PaysubIndexTags(i), ""))
                Catch ex As Exception
                End Try
            Next
            For i As Integer = 0 To PaysubCheckTags.Length - 1 Step 2
                Try
                    CType(FindControl(PAYSHC, PaysubCheckTags(i + 1)), CheckBox).Checked = CBool(Preset.BulkTagsValue(PaysubCheckTags(i), ""))
                Catch ex As Exception
                End Try
            Next
            For i As Integer = 0 To PaysubDateTags.Length - 1 Step 2
                Try
                    CType(FindControl(PAYSHC, PaysubDateTags(i + 1)), TELTANORDateTimePicker2).Value = CDate(Preset.BulkTagsValue(PaysubDateTags(i), ""))
                Catch ex As Exception
                End Try
            Next
            For i As Integer = 0 To PaysubValueTags.Length - 1 Step 2
                Try
                    ' The value stored by SavePaysubFamily is assigned back as text. A value not
                    ' in the list is either ignored by the combo or caught.
                    CType(FindControl(PAYSHC, PaysubValueTags(i + 1)), ComboBox).SelectedValue = Preset.BulkTagsValue(PaysubValueTags(i), "")
                Catch ex As Exception
                End Try
            Next
            ' Eleven slots are declared, but only the first ten are filled from Screen0 to
            ' Screen9. The last slot stays Nothing.
            Dim screen(10) As String
            For i As Integer = 0 To 9
                screen(i) = Preset.BulkTagsValue("Screen" & i.ToString, "")
            Next
            .UcMFScreens1.SetValues(screen)
        End With
    End Sub

    ''' <summary>
    ''' Combo boxes of the reprint panel stored by position: the PAY280/282/510 choices, the SSN
    ''' mask and the 30 benefit columns of PAY320 and PAY322.
    ''' </summary>
    Private Shared Function ReprintIndexCombos() As String()
        ' Four single combos plus thirty PAY320 and thirty PAY322 benefit columns, sixty-four
        ' names in all.
        Dim names As New List(Of String) From {"qcmbBx280", "qcmbBx282", "qcmbBxSort", "qcmbBxSsnMask"}
        For i As Integer = 1 To 30
            names.Add("qcmbBx320_" & i.ToString)
            names.Add("qcmbBx322_" & i.ToString)
        Next
        Return names.ToArray
    End Function

    ''' <summary>
    ''' Each Y/N pair is saved as two booleans, one per radio button.
    ''' </summary>
    Private Shared ReadOnly ReprintRadios As String() = {"qrdBttnSumY", "qrdBttnSumN", "qrdBttn320Y", "qrdBttn320N",
        "qrdBttn322Y", "qrdBttn322N", "qrdBttnTotalY", "qrdBttnTotalN", "qrdBttnDetailY", "qrdBttnDetailN"}

    ''' <summary>
    ''' Saves a reprint panel (PYRREQ or BNRREQ): year, district, ID, title, the checked reports of
    ''' the loaded list and the options of tab 2. The flag on frmMain keeps the list load from
    ''' resetting the benefit columns to the security defaults.
    ''' </summary>
    Private Sub SaveReprint(ByVal rp As ucReprint, ByVal program As String)
        ' Set before anything is stored. Per the summary, the list load then leaves the benefit
        ' columns as saved.
        frmMain.saveClickPyrreq = True
        With rp
            Preset.AddBulkTagValue("Year", .qtxtBxYear.Text, False)
            Preset.AddBulkTagValue("Dist", .qcmbBxDis.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Id", .qtxtBxId.Text, False)
            Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
            Preset.AddBulkTagValue("RptTitle", .qtxtBxRptTitle.Text, False)
            Preset.AddBulkTagValue("IntDate", .qchkInterpretDate.Checked.ToString, False)
            Preset.AddBulkTagValue("Ser615Fr", .qtxtBxSer615F.Text, False)
            Preset.AddBulkTagValue("Ser615To", .qtxtBxSer615T.Text, False)
            ' Commits a report check box still being edited, so the saved Grid tags match what the
            ' user sees.
            .qgrdNtPayrollList.EndEdit()
            For r As Integer = 0 To .qgrdNtPayrollList.RowCount - 1
                Dim v As Object = .qgrdNtPayrollList.Item(0, r).Value
                ' One tag per row of the loaded list, Grid0 upward. A Nothing cell, never toggled,
                ' is saved as "False".
                Preset.AddBulkTagValue("Grid" & r.ToString, If(v Is Nothing, "False", v.ToString), False)
            Next
            For Each name As String In ReprintIndexCombos()
                Dim cmb As ComboBox = TryCast(FindControl(rp, name), ComboBox)
                ' The first four characters are dropped for the tag name: "qcmbBx280" is stored as
                ' "Bx280" and "qcmbBx320_7" as "Bx320_7".
                If cmb IsNot Nothing Then Preset.AddBulkTagValue(name.Substring(4), cmb.SelectedIndex.ToString, False)
            Next
            For Each name As String In ReprintRadios
                Dim rb As RadioButton = TryCast(FindControl(rp, name), RadioButton)
                ' The first three characters are dropped: "qrdBttnSumY" is stored as "BttnSumY".
                If rb IsNot Nothing Then Preset.AddBulkTagValue(name.Substring(3), rb.Checked.ToString, False)
            Next
        End With
        Preset.SaveBulkTags(PresetSystem, program, "00", "0001")
    End Sub

    ''' <summary>
    ''' Restores a reprint preset: the first-tab entries, then the report list is loaded from the
    ''' server for them before the saved checks and the tab 2 options are put back.
    ''' </summary>
    Private Sub RetrieveReprint(ByVal rp As ucReprint, ByVal program As String)
        If Not Preset.GetBulkTags(PresetSystem, program, "00", "0001") Then Exit Sub
        ' The flag is raised only once a preset has been found.
        frmMain.retrieveClickPyrreq = True
        With rp
            .qtxtBxYear.Text = Preset.BulkTagsValue("Year", "")
            Try
                .qcmbBxDis.SelectedIndex = CInt(Preset.BulkTagsValue("Dist", ""))
            Catch ex As Exception
            End Try
            .qtxtBxId.Text = Preset.BulkTagsValue("Id", "")
            .qtxtBxTitle.Text = Preset.BulkTagsValue("Title", "")
            .qtxtBxRptTitle.Text = Preset.BulkTagsValue("RptTitle", "")
            Try
                .qchkInterpretDate.Checked = CBool(Preset.BulkTagsValue("IntDate", "False"))
            Catch ex As Exception
            End Try
            .qtxtBxSer615F.Text = Preset.BulkTagsValue("Ser615Fr", "")
            .qtxtBxSer615T.Text = Preset.BulkTagsValue("Ser615To", "")
            ' The report list is fetched only when an ID was restored. The row checks below can
            ' apply only to rows that exist after this load.
            If .qtxtBxId.Text.Trim <> "" Then .GetServerDataPreset()
            For r As Integer = 0 To .qgrdNtPayrollList.RowCount - 1
                Try
                    ' A missing tag defaults to "False", so rows without a saved state end up
                    ' unchecked.
                    .qgrdNtPayrollList.Item(0, r).Value = CBool(Preset.BulkTagsValue("Grid" & r.ToString, "False"))
                Catch ex As Exception
                End Try
            Next
            For Each name As String In ReprintIndexCombos()
                Try
                    ' A blank or stale position throws and is caught, leaving that combo
                    ' unchanged. Missing combos fail the cast and are skipped the same way.
                    CType(FindControl(rp, name), ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue(name.Substring(4), ""))
                Catch ex As Exception
                End Try
            Next
            For Each name As String In ReprintRadios
                Try
                    ' A missing tag defaults to "False". Restoring one button of a pair as True
                    ' lets the radio group clear the other.
                    CType(FindControl(rp, name), RadioButton).Checked = CBool(Preset.BulkTagsValue(name.Substring(3), "False"))
                Catch ex As Exception
                End Try
            Next
        End With
    End Sub

    Public Sub SavePyrreq()
        ' The four reprint wrappers differ only in the panel and the program name the preset is
        ' filed under.
        SaveReprint(PYRREQ, "PYRREQ")
    End Sub

    Public Sub SaveBnrreq()
        SaveReprint(BNRREQ, "BNRREQ")
    End Sub

    Private Sub RetrievePyrreq()
        RetrieveReprint(PYRREQ, "PYRREQ")
    End Sub

    Private Sub RetrieveBnrreq()
        RetrieveReprint(BNRREQ, "BNRREQ")
    End Sub

#End Region

#Region " Presets: the other saves and retrieves "

    ''' <summary>
    ''' The names RetrieveVLD011 reads; VLD015 uses the same names without the two load choices.
    ''' </summary>
    Private Sub AddVLDTags(ByVal panel As Control)
        ' Each tag is read from the named box. The result of FindControl is used directly, so
        ' every box must exist on the panel passed in.
        For Each pair As String() In {New String() {"BenHist", "qtxtBenHistFile"}, New String() {"ProcMnth", "qtxtProcMonth"},
                                      New String() {"ProcYear", "qtxtProcYear"}, New String() {"Title", "qtxtBxRpTitle"},
                                      New String() {"DedFrom", "qtxtDedProcFrom"}, New String() {"DedTo", "qtxtDedProcTo"}}
            Preset.AddBulkTagValue(pair(0), FindControl(panel, pair(1)).Text, False)
        Next
        ' Eleven suffixes times three fields give tags such as CycleB, Mo3 and Year9, read from
        ' qtxtCycleB, qtxtMo3 and qtxtYear9.
        For Each suffix As String In {"B", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
            Preset.AddBulkTagValue("Cycle" & suffix, FindControl(panel, "qtxtCycle" & suffix).Text, False)
            Preset.AddBulkTagValue("Mo" & suffix, FindControl(panel, "qtxtMo" & suffix).Text, False)
            Preset.AddBulkTagValue("Year" & suffix, FindControl(panel, "qtxtYear" & suffix).Text, False)
        Next
    End Sub

    Public Sub SaveVLD011()
        AddVLDTags(VLD011)
        ' Only VLD011 adds the two load choices, stored by position after the shared tags.
        Preset.AddBulkTagValue("EmpeVD", VLD011.qcmbLoadEmployeeVD.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("EmprVD", VLD011.qcmbLoadEmployerVD.SelectedIndex.ToString, False)
        Preset.SaveBulkTags(PresetSystem, "VLD011", "00", "0001")
    End Sub

    Public Sub SaveVLD015()
        AddVLDTags(VLD015)
        Preset.SaveBulkTags(PresetSystem, "VLD015", "00", "0001")
    End Sub

    Private Sub RetrievePAT100()
        ' Only the title is restored from the preset. The district selector's SetValues is called
        ' with no values.
        If Preset.GetBulkTags(PresetSystem, "PAT100", "00", "0001") Then
            PAT100.qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
            PAT100.UcMFDistrict1.SetValues()
        End If
    End Sub

    Private Sub RetrievePAT200()
        If Preset.GetBulkTags(PresetSystem, "PAT200", "00", "0001") Then
            PAT200.qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
            ' Sites come back from Site1 to Site10 through PresetList.
            PAT200.UcMFWorkLocation1.SetValues(PresetList("Site", 10))
            Try
                ' The sort is restored by value. A blank or unknown value is caught and leaves the
                ' combo as it is.
                PAT200.qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RetrievePAT300()
        If Preset.GetBulkTags(PresetSystem, "PAT300", "00", "0001") Then
            PAT300.qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
            Try
                PAT300.qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RetrievePAT400()
        If Preset.GetBulkTags(PresetSystem, "PAT400", "00", "0001") Then
            PAT400.qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
            Try
                PAT400.qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RetrievePAT500()
        If Preset.GetBulkTags(PresetSystem, "PAT500", "00", "0001") Then
            With PAT500
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qdtpCutoffDate.Value = CDate(Preset.BulkTagsValue("Date", ""))
                Catch ex As Exception
                End Try
                ' Report codes RC1 to RC10 and locations Loc1 to Loc10 fill the two selectors.
                .UcMFReportCode1.SetValues(PresetList("RC", 10))
                .UcMFWorkLocation1.SetValues(PresetList("Loc", 10))
                Try
                    ' Sort and the mismatch check box share one Try. If the sort assignment
                    ' throws, the check box is not restored.
                    .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                    .qchkPrintMismatches.Checked = CBool(Preset.BulkTagsValue("Check", "False"))
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePAT510()
        If Preset.GetBulkTags(PresetSystem, "PAT510", "00", "0001") Then
            With PAT510
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qdtpCutoffDate.Value = CDate(Preset.BulkTagsValue("Date", ""))
                Catch ex As Exception
                End Try
                ' Same restore as PAT500, without the mismatch check box.
                .UcMFReportCode1.SetValues(PresetList("RC", 10))
                .UcMFWorkLocation1.SetValues(PresetList("Loc", 10))
                Try
                    .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePAT520()
        If Preset.GetBulkTags(PresetSystem, "PAT520", "00", "0001") Then
            With PAT520
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' Plain text tags. Missing ones clear the boxes.
                .qtxtLastNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
                .qtxtLastNameto.Text = Preset.BulkTagsValue("NameTo", "")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Tags prefix1..prefixN into an 11-slot array for a ucMF selector's SetValues.
    ''' </summary>
    Private Function PresetList(ByVal prefix As String, ByVal count As Integer) As String()
        ' The array always has eleven slots, so it can hold up to eleven tags. Slots past count
        ' stay Nothing. For example, PresetList("VD", 8) fills slots 0 to 7 from VD1 to VD8.
        Dim values(10) As String
        For i As Integer = 0 To count - 1
            values(i) = Preset.BulkTagsValue(prefix & (i + 1).ToString, "")
        Next
        Return values
    End Function

    Private Sub RetrievePYCSUB()
        If Preset.GetBulkTags(PresetSystem, "PYCSUB", "00", "0001") Then
            With PYCSUB
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qcmbRepCycle.SelectedValue = Preset.BulkTagsValue("RepCycle", "")
                Catch ex As Exception
                End Try
                Try
                    ' Both summary settings share one Try. A failure on the check box skips the
                    ' summary combo.
                    .qchkSummaryOnly.Checked = CBool(Preset.BulkTagsValue("Summary", "False"))
                    .qcmbSummary.SelectedValue = Preset.BulkTagsValue("Summary2", "")
                Catch ex As Exception
                End Try
                ' Check0 upward is applied only to rows already in the report grid. Missing tags
                ' leave rows unchecked.
                For i As Integer = 0 To .qgrdReports.RowCount - 1
                    Try
                        .qgrdReports.Item(0, i).Value = CBool(Preset.BulkTagsValue("Check" & i.ToString, "False"))
                    Catch ex As Exception
                    End Try
                Next
                .UcMFVDClass1.SetValues(PresetList("Class", 10))
                .UcMFVolDed1.SetValues(PresetList("VD", 10))
            End With
        End If
    End Sub

    Private Sub RetrievePAY698()
        ' The preset is looked up under the upper-cased tree name, not a fixed program name.
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            With PAY698
                Try
                    .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                Catch ex As Exception
                End Try
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qdtpFromDate.Value = CDate(Preset.BulkTagsValue("FromDate", ""))
                    .qdtpToDate.Value = CDate(Preset.BulkTagsValue("ToDate", ""))
                Catch ex As Exception
                End Try
                ' Eight pay names and eight voluntary deductions are read, PN1 to PN8 and VD1 to
                ' VD8.
                .UcMFPayName1.SetValues(PresetList("PN", 8))
                .UcMFVolDed1.SetValues(PresetList("VD", 8))
                Try
                    .qcmbSSNMask.SelectedIndex = CInt(Preset.BulkTagsValue("SSNMSK", ""))
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePAF500()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            With PAF500
                Try
                    .qcmbRunType.SelectedValue = Preset.BulkTagsValue("Type", "")
                Catch ex As Exception
                End Try
                Try
                    ' Each date has its own Try, so a bad cutoff date does not stop the board date
                    ' from being restored.
                    .qdateCutoff.Value = CDate(Preset.BulkTagsValue("Cutoff", ""))
                Catch ex As Exception
                End Try
                Try
                    .qdateBoard.Value = CDate(Preset.BulkTagsValue("Board", ""))
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePAF510()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            Try
                PAF510.qcmbRunType.SelectedValue = Preset.BulkTagsValue("Type", "")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RetrieveSBFDTR()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            Try
                ' Both dates share one Try. A bad DateFrom leaves DateTo as it was.
                SBFDTR.qdateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                SBFDTR.qdateTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub RetrieveSBFUPL()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            With SBFUPL
                ' Only the first slot of each selector is filled, from a single tag. The other ten
                ' slots stay Nothing.
                Dim these(10) As String
                these(0) = Preset.BulkTagsValue("Batch", "")
                .UcMFBatch1.SetValues(these)
                Dim codes(10) As String
                codes(0) = Preset.BulkTagsValue("TranCode", "")
                .UcMFTranCode1.SetValues(codes)
                Try
                    .qdateFrom.Value = CDate(Preset.BulkTagsValue("DateFrom", ""))
                    .qdateTo.Value = CDate(Preset.BulkTagsValue("DateTo", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcmbLoadOption.SelectedValue = Preset.BulkTagsValue("Format", "")
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePay832()
        If Preset.GetBulkTags(PresetSystem, "PAY832", "00", "0001") Then
            With PAY832
                ' The district combo is restored from the "Dist" tag by SetDistrictCombo.
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' Both paid dates share one Try. If the first fails to convert, the second is
                    ' not set.
                    .qdateDatePaidFrom.Value = CDate(Preset.BulkTagsValue("PaidFrom", ""))
                    .qdateDatePaidTo.Value = CDate(Preset.BulkTagsValue("PaidTo", ""))
                Catch ex As Exception
                End Try
                .qtxtEffectiveYearFrom.Text = Preset.BulkTagsValue("EffYrFr", "")
                .qtxtEffectiveQuarterFrom.Text = Preset.BulkTagsValue("EffQtrFr", "")
                .qtxtEffectiveYearTo.Text = Preset.BulkTagsValue("EffYrTo", "")
                .qtxtEffectiveQuarterTo.Text = Preset.BulkTagsValue("EffQtrTo", "")
                Dim payCode(10) As String
                ' Only one pay code is stored, and it fills the first slot of the selector.
                payCode(0) = Preset.BulkTagsValue("PayCode", "")
                .UcMFPayCode1.SetValues(payCode)
                Try
                    .qcmbSummaryType.SelectedValue = Preset.BulkTagsValue("SmType", "")
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub
    ''' <summary>
    ''' Puts back a combo position saved with SelectedIndex.ToString; an empty or stale value leaves
    ''' the combo as it is.
    ''' </summary>
    Private Sub SetIndexFromTag(ByVal cmb As ComboBox, ByVal tag As String)
        Try
            cmb.SelectedIndex = CInt(Preset.BulkTagsValue(tag, ""))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts back a date saved with DateOnScreen.ToString; an empty value leaves the picker as it is.
    ''' </summary>
    Private Sub SetDateFromTag(ByVal picker As TELTANORDateTimePicker2, ByVal tag As String)
        Try
            picker.Value = CDate(Preset.BulkTagsValue(tag, ""))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills text boxes prefix1..prefixN from tags tag1..tagN (the tenth box from tenthTag when
    ''' the save stored it under another name, e.g. PayCode0).
    ''' </summary>
    Private Sub SetTextsFromTags(ByVal panel As Control, ByVal ctlPrefix As String, ByVal tagPrefix As String,
                                 ByVal count As Integer, Optional ByVal tenthTag As String = Nothing)
        For i As Integer = 1 To count
            ' The tag name is tagPrefix plus the box number, except that box 10 uses tenthTag when
            ' one is given. For example, with "PayCode0", qtxtPayCode10 reads PayCode0 while boxes
            ' 1 to 9 read PayCode1 to PayCode9. FindControl's result is used directly, so every
            ' box must exist.
            Dim tag As String = If(i = 10 AndAlso tenthTag IsNot Nothing, tenthTag, tagPrefix & i.ToString)
            FindControl(panel, ctlPrefix & i.ToString).Text = Preset.BulkTagsValue(tag, "")
        Next
    End Sub

    Private Sub RetrievePay802()
        If Preset.GetBulkTags(PresetSystem, "PAY802", "00", "0001") Then
            With PAY802
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                SetIndexFromTag(.qcmbBxSort, "Sort")
                ' Five pay codes, nine entries for each of the three lines and their headings, and
                ' six selection triples are read by name.
                SetTextsFromTags(PAY802, "qtxtPayCode", "PayCode", 5)
                SetTextsFromTags(PAY802, "qtxtFirstline", "FstLine", 9)
                SetTextsFromTags(PAY802, "qtxtSecondLine", "SecLine", 9)
                SetTextsFromTags(PAY802, "qtxtThirdLine", "ThdLine", 9)
                SetTextsFromTags(PAY802, "qtxtFirstlineHeading", "FstHL", 9)
                SetTextsFromTags(PAY802, "qtxtSecondLineHeading", "SecHL", 9)
                SetTextsFromTags(PAY802, "qtxtThirdLineHeading", "ThdHL", 9)
                SetTextsFromTags(PAY802, "qtxtSelection", "Select", 6)
                SetTextsFromTags(PAY802, "qtxtSelectionFrom", "SelFr", 6)
                SetTextsFromTags(PAY802, "qtxtSelectionTo", "SelTo", 6)
                For cnt As Int32 = 1 To 20
                    ' Controls(name) looks only at the panel's direct children, unlike
                    ' FindControl's nested search. The twenty SSN boxes must sit directly on
                    ' PAY802.
                    .Controls("qtxtSSN" + cnt.ToString).Text = Preset.BulkTagsValue("SSN" & cnt.ToString, "")
                Next
                Try
                    .cmbEmployeeList.SelectedValue = Preset.BulkTagsValue("EmpList", "")
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    Private Sub RetrievePay830()
        If Preset.GetBulkTags(PresetSystem, "PAY830", "00", "0001") Then
            With PAY830
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' Each paid date is restored on its own, so one bad value does not block the
                ' other.
                SetDateFromTag(.qdateDatePaidFrom, "PaidFrom")
                SetDateFromTag(.qdateDatePaidTo, "PaidTo")
                .qtxtEffectiveYear.Text = Preset.BulkTagsValue("EffYear", "")
                .qtxtEffectiveQuarter.Text = Preset.BulkTagsValue("EffQtr", "")
                SetIndexFromTag(.qcmbBxTotalRules, "TotRules")
                SetIndexFromTag(.qcmbInclTerminated, "InclTerm")
                SetTextsFromTags(PAY830, "qtxtPayCode", "PayCode", 5)
                SetTextsFromTags(PAY830, "qtxtPayLocation", "PayLoc", 5)
                .qtxtLastNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
                .qtxtLastNameTo.Text = Preset.BulkTagsValue("NameTo", "")
                SetIndexFromTag(.qcmbSSNMask, "SSNMask")
                SetIndexFromTag(.qcmbRecordType, "RecType")
                SetIndexFromTag(.qcmbCancelledWarr, "CancWarr")
                SetIndexFromTag(.qcmbSummaryLevel, "SummLvl")
                SetIndexFromTag(.qcmbNewPage, "NewPage")
                SetIndexFromTag(.qcmbPayLineDetail, "LineDtl")
                SetIndexFromTag(.qcmbPositionSummary, "PosSumm")
                SetIndexFromTag(.qcmbDeductionDetail, "DedDtl")
                SetIndexFromTag(.qcmbAccountDetail, "AcctDtl")
                ' Ten SSN district combos are restored from SSNDist1 to SSNDist9. The tenth combo
                ' reads SSNDist0.
                SetDistrictCombo(.qcmbSSNDi1, "SSNDist1")
                SetDistrictCombo(.qcmbSSNDi2, "SSNDist2")
                SetDistrictCombo(.qcmbSSNDi3, "SSNDist3")
                SetDistrictCombo(.qcmbSSNDi4, "SSNDist4")
                SetDistrictCombo(.qcmbSSNDi5, "SSNDist5")
                SetDistrictCombo(.qcmbSSNDi6, "SSNDist6")
                SetDistrictCombo(.qcmbSSNDi7, "SSNDist7")
                SetDistrictCombo(.qcmbSSNDi8, "SSNDist8")
                SetDistrictCombo(.qcmbSSNDi9, "SSNDist9")
                SetDistrictCombo(.qcmbSSNDi10, "SSNDist0")
                ' Boxes mskSSN1 to mskSSN3 read SSN1 to SSN3. The lines below map the other tags
                ' by hand: SSN4 and SSN5 go to boxes 7 and 8, SSN6 to SSN8 go to boxes 4 to 6, and
                ' SSN9 and SSN10 go to boxes 9 and 10.
                SetTextsFromTags(PAY830, "mskSSN", "SSN", 3)
                .mskSSN7.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN8.Text = Preset.BulkTagsValue("SSN5", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN6", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN7", "")
                .mskSSN6.Text = Preset.BulkTagsValue("SSN8", "")
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")
                ' Only the exact text "True" checks the box. A missing or other value unchecks it,
                ' without an exception.
                .qchkAdditionalData.Checked = (Preset.BulkTagsValue("AddtlDt", "") = "True")
            End With
        End If
    End Sub

    Private Sub RetrievePcn300()
        ' Restores the PCN300 panel with its code lists.
        If Preset.GetBulkTags(PresetSystem, "PCN300", "00", "0001") Then RetrievePcn300Tags(PCN300, True)
    End Sub

    Private Sub RetrievePcn300EG()
        If Preset.GetBulkTags(PresetSystem, "PCN300EG", "00", "0001") Then
            RetrievePcn300Tags(PCN300EG, True)
            ' PCN300EG adds the back address check box, which is checked only for the exact text
            ' "True".
            PCN300EG.qchkBackAddress.Checked = (Preset.BulkTagsValue("AddrChk", "") = "True")
        End If
    End Sub

    Private Sub RetrievePcn310EG()
        If Preset.GetBulkTags(PresetSystem, "PCN310EG", "00", "0001") Then
            ' The PCN310EG preset is restored into the PCN300EG panel without the code lists.
            RetrievePcn300Tags(PCN300EG, False)
            PCN300EG.qchkBackAddress.Checked = (Preset.BulkTagsValue("AddrChk", "") = "True")
        End If
    End Sub

    ''' <summary>
    ''' Reads the retrieved tags into a PCN300 or PCN300EG panel (the two share their control
    ''' names); withCodes also the contract type, pay code, schedule and work calendar lists.
    ''' </summary>
    Private Sub RetrievePcn300Tags(ByVal panel As Control, ByVal withCodes As Boolean)
        ' Finds a combo by name and casts it. A missing combo gives Nothing, and SetIndexFromTag's
        ' Try catches the failure, so absent combos are skipped. The text boxes read directly
        ' through FindControl must exist.
        Dim combo As Func(Of String, ComboBox) = Function(name) CType(FindControl(panel, name), ComboBox)
        FindControl(panel, "mskFirstSSN").Text = Preset.BulkTagsValue("FirstSSN", "")
        FindControl(panel, "qtxtYear").Text = Preset.BulkTagsValue("Year", "")
        SetIndexFromTag(combo("qcmbRequest"), "Request")
        SetDateFromTag(CType(FindControl(panel, "qdtpEffective"), TELTANORDateTimePicker2), "EffDate")
        SetIndexFromTag(combo("qcmbFormat"), "Format")
        SetIndexFromTag(combo("qcmbPayEvents"), "PayEvent")
        SetIndexFromTag(combo("qcmbSelectionOption"), "SelOpt")
        SetIndexFromTag(combo("qcmbPayInterface"), "PayInter")
        SetIndexFromTag(combo("qcmbSortOption"), "SortOpt")
        SetIndexFromTag(combo("qcmbAddressing"), "Address")
        SetIndexFromTag(combo("qcmbPrinter"), "Printer")
        FindControl(panel, "qtxtPayrollNumber").Text = Preset.BulkTagsValue("PayNum", "")
        SetIndexFromTag(combo("qcmbNewContract"), "NewCont")
        ' Only full restores load the code lists. Contract types, salary schedules and work
        ' calendars use ten boxes each, and pay schedules use twenty. The tenth pay code reads the
        ' PayCode0 tag.
        If withCodes Then
            SetTextsFromTags(panel, "qtxtContractType", "CtType", 10)
            SetTextsFromTags(panel, "qtxtPayCode", "PayCode", 10, "PayCode0")
            SetTextsFromTags(panel, "qtxtSalSched", "SalSch", 10)
            SetTextsFromTags(panel, "qtxtWorkCal", "WrkCal", 10)
            SetTextsFromTags(panel, "qtxtPaySched", "PaySch", 20)
        End If
        ' Both panels get five SSN boxes and the SSN mask position, whatever withCodes is.
        SetTextsFromTags(panel, "mskSSN", "SSN", 5)
        SetIndexFromTag(combo("qcmbBxSsnMask"), "SSNMask")
    End Sub

#End Region

End Class
