Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.Databases.PERPAY

Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' True while ProcessPage fills the report list, so the fill does not count as a user edit.
    ''' </summary>
    Private _loadingReports As Boolean

#Region " Load "

    ''' <summary>
    ''' Fills the district list (the districts CHGDI allows, else the logon district), the district
    ''' action and range combos, and the pay name combo's placeholder, and clears the dates (the designer
    ''' leaves sample dates in them). PAYSLP has no district tab.
    ''' </summary>
    Private Sub ucPaysub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each character of the CHGDI setting stands for one district by position, so a "Y" at
        ' position 5 allows district 5. The logon district is added even when the setting is blank
        ' or has no "Y" for it.
        userSec = _SecuritySettings("CHGDI").ToString
        Dim intcount As Integer = 0
        For Each dis As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _DistrictDictionary
            Dim strDisD As String = CType(dis.Value, DISTRICT).No
            ' Districts whose number is not a positive number are skipped. Once 101 districts have
            ' been stored, every remaining one is skipped too.
            If Val(strDisD) < 1 OrElse intcount > 100 Then Continue For
            ' Example: with a setting of "NYN" and district "2", Mid gives "Y", so the district is
            ' listed. A district number past the end of the setting gives an empty Mid result, so
            ' it is listed only if it is the logon district.
            If (userSec.Trim <> "" AndAlso Mid(userSec, CInt(strDisD), 1) = "Y") OrElse strDisD = UserDiNo Then
                arrayDisNo(intcount) = strDisD
                arrayDisName(intcount) = strDisD & " - " & CType(dis.Value, DISTRICT).Name
                intcount += 1
            End If
        Next
        ' The names are the sort keys, and the numbers are reordered with them, so index i in both
        ' arrays still refers to the same district. Unused slots hold Nothing, which sorts before
        ' any name.
        Array.Sort(arrayDisName, arrayDisNo)

        qcmbBxAction.Items.Clear()
        qcmbBxAction.Items.AddRange(New Object() {"Select One ...", "All Districts", "Include From - To",
                                                  "Exclude From - To", "Logon District", "Clear List"})
        ' The From and To combos get the first two characters of each sorted name. For "05 -
        ' North" that is "05", the district number, whenever it has two digits.
        For Each cmb As TELTANORComboBox In {qcmbBxFrom, qcmbBxTo}
            cmb.Items.Clear()
            cmb.Items.Add("Select One ...")
            For Each name As String In arrayDisName
                If name IsNot Nothing Then cmb.Items.Add(name.Substring(0, 2))
            Next
        Next
        qcmbBxAction.SelectedIndex = 0
        qcmbBxFrom.SelectedIndex = 0
        qcmbBxTo.SelectedIndex = 0
        ' SendPage4 checks this Enabled state to choose between the district flags chosen on the
        ' tab and the logon district alone.
        qtbCntrlPaySub1.TabPages(0).Enabled = (frmReport.selTree <> "payslp")

        qcmbBxPayName.Items.Clear()
        qcmbBxPayName.Items.Add("Select One ...")
        qcmbBxPayName.SelectedIndex = 0
        qcmbBxSsnMask.SelectedIndex = 0
        ' Clearing every picker keeps the designer's sample dates out of the dates that SendPage4
        ' copies into the request.
        For Each picker As TELTANORDateTimePicker2 In {qdtpPayDate, qdtpEndDate, qdtScreenAudit, qdtCompareDate, qdtTmPckrArFrom, qdtTmPckrArTo, qdtTmPckrSer310F, qdtTmPckrSer310T, qdtTmPckrCmtFrom, qdtTmPckrCmtTo}
            picker.ClearDate()
        Next
        qlblScheduleDisplayed.Text = "N/A"
        For Each b As Button In {qbttnCtrlGp, qbttnPayLocation, qbttnPayCode, qbttnRetSys, qbttnPayType, qbttnCmnType}
            b.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        Next
        ' PAYSLP opens on tab 1 because its district tab is disabled.
        qtbCntrlPaySub1.SelectedIndex = If(frmReport.selTree = "payslp", 1, 0)
    End Sub

    ''' <summary>
    ''' A change the user makes in the report list keeps the list from being reloaded (and the
    ''' change lost) when tab 2 is entered again.
    ''' </summary>
    Private Sub qgrdNtLstRpt_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdNtLstRpt.CellValueChanged
        ' RowIndex is -1 for header cells, so only real cell edits set the flag.
        If Not _loadingReports AndAlso e.RowIndex >= 0 Then changeThirdPage = True
    End Sub

#End Region

#Region " Server lookups "

    ''' <summary>
    ''' The payroll lookups of tab 1, by time: 1 pay names for the year, 2 the pay schedules of
    ''' the pay name on the pay date, 3 all its pay schedules.
    ''' </summary>
    Friend Function SendPage2(ByRef msgSend As String) As String
        ' A one-digit year is padded to two, so "7" becomes "07".
        Dim yearStr As String = qtxtBxYr.Text.PadLeft(2, "0"c)
        Dim nameStr As String = ""
        ' Index 0 is the placeholder, so no chosen name sends six blanks.
        If qcmbBxPayName.SelectedIndex > 0 Then nameStr = qcmbBxPayName.SelectedItem.ToString
        ' The request layout depends on time. Times 2 and 3 both send the year and the
        ' six-character name, and only time 2 adds the pay date.
        Select Case time
            Case 1
                msgSend = yearStr & Space(50)
            Case 2
                msgSend = yearStr & nameStr.PadRight(6) & GetDateStr(qdtpPayDate.Value) & Space(50)
            Case 3
                msgSend = yearStr & nameStr.PadRight(6) & Space(70)
        End Select
        ' [from] = 2 makes ProcessPage use the time branches instead of the report-list branch.
        [from] = 2
        ' This returns only after the reply has been processed or the request has timed out, and
        ' the message built here is handed back through msgSend.
        GetServerData(msgSend)
        Return ""
    End Function

    ''' <summary>
    ''' Sends one HRXSUB lookup and waits for ProcessPage: from 2 (a message given) is the payroll
    ''' lookup of the current time (12/01 pay names, 12/02 schedules, 12/06 payroll numbers of one
    ''' schedule); from 3 with no message is the report list of the program (03/01).
    ''' </summary>
    Friend Function GetServerData(ByVal msg As String) As String
        Dim func As String
        ' Any non-empty message forces a payroll lookup, so a report-list request needs both
        ' [from] = 3 and an empty message. Time 3 falls into the Else branch and uses 12/02, the
        ' same as time 2.
        If msg <> "" Then [from] = 2
        If [from] = 3 Then
            func = "03/01"
            ' Example: "paysub" is sent as "PAYSUB  ".
            msg = frmReport.selTree.ToUpper.PadRight(8)
        ElseIf time = 1 Then
            func = "12/01"
        ElseIf time = 4 Then
            func = "12/06"
        Else
            func = "12/02"
        End If
        With EntryPoint._TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        EntryPoint._HRSocketProxy.TaskInfo = EntryPoint._TaskInformation
        ' Caching the records and resetting them first leaves only this reply's records for
        ' ProcessPage to join.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        ' _IsSearching is set before the handlers are attached and the command is sent, so the
        ' wait loop below cannot see a stale False. ProcessPage and HandleTimeout both detach the
        ' two handlers, so they do not pile up across calls.
        _IsSearching = True
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPage
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' For "12/06" the two command parts are "12" and "06".
        EntryPoint._HRSocketProxy.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(
            EntryPoint._HRSocketProxy.TaskInfo, func.Substring(0, 2), func.Substring(3, 2), "00", "Y", msg))
        ' DoEvents keeps the message loop running so the reply or timeout callback can run on this
        ' thread. The first loop waits for the reply, and the second waits until ProcessPage has
        ' filled the arrays the caller reads next.
        Do While _IsSearching
            Application.DoEvents()
        Loop
        Do While _IsProcessing
            Application.DoEvents()
        Loop
        Return ""
    End Function

    ''' <summary>
    ''' Splits the cached reply into its fixed-size records and fills the arrays the pages show:
    ''' pay names (58), schedules (113), payroll numbers (57; benefit payrolls "B" left out) or the
    ''' report list (66: index 2, id 8, description 50, flags prelist, hand/cancel prelist, copies,
    ''' totals only, default, enabled).
    ''' </summary>
    Private Sub ProcessPage(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' Both handlers are removed first, so a later timeout cannot reset the flags while this
        ' reply is being handled.
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPage
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' _IsProcessing is set before _IsSearching is cleared, so GetServerData never sees both
        ' False before the fill is done.
        _IsProcessing = True
        _IsSearching = False
        Try
            Dim data As String = ""
            ' Status "04", or no records at all, is treated as an empty reply, and SplitFixed then
            ' yields no records.
            If MH.strStatus <> "04" AndAlso EntryPoint._HRSCB.Records IsNot Nothing AndAlso EntryPoint._HRSCB.Records(0) IsNot Nothing Then
                data = String.Concat(EntryPoint._HRSCB.Records)
            End If
            If [from] = 3 Then
                FillReportArrays(SplitFixed(data, 66))
                ' The flag brackets FillPage3 so the grid fill does not mark the report list as
                ' edited.
                _loadingReports = True
                FillPage3()
                _loadingReports = False
            ElseIf time = 1 Then
                Dim recs As List(Of String) = SplitFixed(data, 58)
                rptPayrollSize = recs.Count
                ' ReDim takes the upper bound, so each array gets one more slot than there are
                ' records, and the last slot stays Nothing.
                ReDim rptPayroll(rptPayrollSize)
                ReDim rptPayrollName(rptPayrollSize)
                For i As Integer = 0 To recs.Count - 1
                    rptPayroll(i) = recs(i)
                    rptPayrollName(i) = recs(i).Substring(2, 6)
                Next
                FillPage2()
            ElseIf time = 2 Then
                Dim recs As List(Of String) = SplitFixed(data, 113)
                rptPayrollSize = recs.Count
                ReDim rptPayroll(rptPayrollSize)
                ReDim rptPayrollSch(rptPayrollSize)
                ReDim rptPayrollDsp(rptPayrollSize)
                ReDim rptPayrollCycle(rptPayrollSize)
                ReDim rptPayrollClass(rptPayrollSize)
                ReDim rptPayrollCode(rptPayrollSize)
                ReDim rptPayrollFlag(rptPayrollSize)
                ReDim rptPayrollDeferFlag(rptPayrollSize)
                For i As Integer = 0 To recs.Count - 1
                    rptPayroll(i) = recs(i)
                    rptPayrollFlag(i) = recs(i).Substring(0, 2)
                    rptPayrollSch(i) = recs(i).Substring(2, 6)
                    rptPayrollDsp(i) = recs(i).Substring(8, 30)
                    rptPayrollCycle(i) = recs(i).Substring(38, 2)
                    rptPayrollClass(i) = recs(i).Substring(40, 3)
                    rptPayrollDeferFlag(i) = recs(i).Substring(63, 1)
                    rptPayrollCode(i) = ""
                    ' The ten two-character codes at positions 43 to 62 are joined with a space
                    ' after each. Codes "01" and "05" followed by blanks give "01 05 " and then
                    ' eight blank codes, 30 characters in all.
                    For c As Integer = 0 To 9
                        rptPayrollCode(i) &= recs(i).Substring(43 + c * 2, 2) & " "
                    Next
                Next
                ' This holds the last record index: 0 when there are no records or only one.
                rptPaySchedEntries = Math.Max(recs.Count - 1, 0)
                FillPage2()
            ElseIf time = 3 Then
                ' Time 3 fills only the second set of arrays and refreshes no page.
                Dim recs As List(Of String) = SplitFixed(data, 113)
                ReDim rptPayroll2(recs.Count)
                ReDim rptPayrollSch2(recs.Count)
                ReDim rptPayrollDeferFlag2(recs.Count)
                For i As Integer = 0 To recs.Count - 1
                    rptPayroll2(i) = recs(i)
                    rptPayrollSch2(i) = recs(i).Substring(2, 6)
                    rptPayrollDeferFlag2(i) = recs(i).Substring(63, 1)
                Next
            ElseIf time = 4 Then
                For Each row As String In SplitFixed(data, 57)
                    If row.Substring(2, 1) = "B" OrElse Trim(row) = "" Then Continue For
                    ' The dates are stored as CCYYMMDD and rearranged to month/day/year for CDate.
                    ' "20100115" at position 19 gives "01/15/2010".
                    Dim paid As String = row.Substring(23, 2) & "/" & row.Substring(25, 2) & "/" & row.Substring(19, 4)
                    Dim periodEnd As String = row.Substring(15, 2) & "/" & row.Substring(17, 2) & "/" & row.Substring(11, 4)
                    ' The next payroll still to be paid becomes the pay date shown.
                    If CDate(paid) > Date.Today AndAlso (CDate(paid) < CompareDate OrElse CompareDate = Date.MinValue) Then
                        CompareDate = CDate(paid)
                        PeriodEndDate = CDate(periodEnd)
                        DateFound = True
                    End If
                    PayrollNumberTable.Rows.Add(row.Substring(0, 2), row.Substring(2, 1), CDate(paid), CDate(periodEnd))
                Next
            End If
            ' An empty reply to the pay-name lookup leaves only the placeholder in the combo.
            If data = "" AndAlso time = 1 AndAlso [from] = 2 Then
                qcmbBxPayName.Items.Clear()
                qcmbBxPayName.Items.Add("Select One ...")
                qcmbBxPayName.SelectedIndex = 0
            End If
        Catch ex As Exception
        End Try
        ' Clearing this ends GetServerData's second wait loop. It is also reached when the Try
        ' block stops early on an exception.
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Only whole records are taken, and a trailing part is dropped. 130 characters in 58-character
    ''' records gives two records, starting at 0 and 58. Empty data gives none.
    ''' </summary>
    Private Shared Function SplitFixed(ByVal data As String, ByVal size As Integer) As List(Of String)
        Dim recs As New List(Of String)
        For j As Integer = 0 To data.Length - size Step size
            recs.Add(data.Substring(j, size))
        Next
        Return recs
    End Function

    Private Sub FillReportArrays(ByVal recs As List(Of String))
        rptsize = recs.Count
        ReDim rpt(rptsize), rptIndex(rptsize), rptId(rptsize), rptDecp(rptsize), rptPrelistFlag(rptsize),
            rptHandCancelPrelistFlag(rptsize), rptCopyFlag(rptsize), rptTotalOnlyFlag(rptsize),
            rptDefaultFlag(rptsize), rptEnabledFlag(rptsize), rptList(rptsize)
        For i As Integer = 0 To recs.Count - 1
            rpt(i) = recs(i)
            rptIndex(i) = recs(i).Substring(0, 2)
            rptId(i) = recs(i).Substring(2, 8)
            rptDecp(i) = recs(i).Substring(10, 50)
            rptPrelistFlag(i) = recs(i).Substring(60, 1)
            rptHandCancelPrelistFlag(i) = recs(i).Substring(61, 1)
            rptCopyFlag(i) = recs(i).Substring(62, 1)
            rptTotalOnlyFlag(i) = recs(i).Substring(63, 1)
            rptDefaultFlag(i) = recs(i).Substring(64, 1)
            rptEnabledFlag(i) = recs(i).Substring(65, 1)
            ' Example: id "PAY510  " and description "Register" give "PAY510 - Register" padded to
            ' 40.
            rptList(i) = (rptId(i).Trim & " - " & rptDecp(i).Trim).PadRight(40)
        Next
    End Sub

    Private Sub HandleTimeout(ByVal sender As Object)
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPage
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' Both flags are cleared so both wait loops in GetServerData end. The arrays keep whatever
        ' they held before.
        _IsSearching = False
        _IsProcessing = False
    End Sub

#End Region

#Region " Submit "

    ''' <summary>
    ''' Builds the job request of the pre-list tree (paysub, pay500, payshc, payslp): the 80-byte
    ''' header, the 149-byte district flags, year 2, pay name 6, pay date and period end (MMDDCCYY),
    ''' title 30, SSN mask 1, up to 30 checked reports (index 2, copies 2, totals only 1) and the
    ''' options of tab 3, each text box at its full width.
    ''' </summary>
    Friend Sub SendPage4(ByRef msgSend As String)
        Dim sb As New System.Text.StringBuilder(4000)
        ' Example: "paysub" gives "paysubst.!pjsch.!pact", which is then set to 30 characters.
        Dim program As String = frmReport.selTree & "st.!pjsch.!pact"
        ' 2 + 3 + 4 + 4 + 37 blanks make 50 characters, and the 30-character program name brings
        ' the header to 80.
        sb.Append("00" & UserDiNo.PadLeft(3, "0"c) & UserYear.PadLeft(4, "0"c) & UserSite.PadLeft(4, "0"c) & Space(37))
        sb.Append(GetFixedLengthString(program, 30, " "c, True))

        Dim sd As String = ""
        If qtbCntrlPaySub1.TabPages(0).Enabled AndAlso dtDistrictExcl IsNot Nothing Then
            GetSchoolDis(sd)
        Else
            ' Without the district tab, only the logon district is flagged. District "3" gives
            ' "NNY", then 97 more "N" and 49 blanks, 149 in all.
            sd = (New String("N"c, CInt(Val(UserDiNo)) - 1) & "Y").PadRight(100, "N"c) & Space(49)
        End If
        sb.Append(sd)
        sb.Append(GetFixedLengthString(qtxtBxYr.Text, 2, "0"c, False))
        sb.Append(GetFixedLengthString(If(qcmbBxPayName.SelectedIndex > 0, qcmbBxPayName.SelectedItem.ToString, ""), 6, " "c, True))
        sb.Append(DateText(qdtpPayDate))
        sb.Append(DateText(qdtpEndDate))

        ' PAY500 ends after its own title, mask, sort, zero flag and option group, and sends no
        ' report list.
        If frmReport.selTree = "pay500" Then
            sb.Append(GetFixedLengthString(qtxtBxRpTitle500.Text, 30, " "c, True))
            sb.Append(ComboCode(qcmbPAY500SSNMask))
            sb.Append(ComboCode(qcmbBx500Sort))
            sb.Append(If(qchkReportZero.Checked, "Y", "N"))
            AppendTexts(sb, qgrpBoxOption)
            msgSend = sb.ToString
            Return
        End If

        sb.Append(GetFixedLengthString(qtxtBxRepTitle3.Text, 30, " "c, True))
        sb.Append(ComboCode(qcmbBxSsnMask))
        ' EndEdit commits a pending check-box edit, so the user's last click is counted.
        qgrdNtLstRpt.EndEdit()
        Dim reports As New System.Text.StringBuilder
        ' Each checked row adds 5 characters: the index from column 4, the copies from column 1
        ' and the totals flag from column 2. Index 3 with 2 copies and totals checked gives
        ' "0302Y". Thirty reports fill the 150 characters below.
        For r As Integer = 0 To qgrdNtLstRpt.RowCount - 1
            Dim chosen As Object = qgrdNtLstRpt.Item(0, r).Value
            If chosen Is Nothing OrElse chosen.ToString = "" OrElse Not CBool(chosen) Then Continue For
            reports.Append(GetFixedLengthString(CStr(qgrdNtLstRpt.Item(4, r).Value), 2, "0"c, False))
            reports.Append(GetFixedLengthString(CStr(qgrdNtLstRpt.Item(1, r).Value), 2, "0"c, False))
            Dim totals As Object = qgrdNtLstRpt.Item(2, r).Value
            reports.Append(If(totals IsNot Nothing AndAlso totals.ToString <> "" AndAlso CBool(totals), "Y", "N"))
        Next
        sb.Append(GetFixedLengthString(reports.ToString, 150, " "c, True))
        If frmReport.selTree = "payslp" Then
            msgSend = sb.ToString
            Return
        End If

        ' The fields after the report list are placed by position only, so adding, removing or
        ' reordering one shifts every field after it.
        AppendTexts(sb, qgrpBoxOption)
        sb.Append(If(qchkBalContract.Checked, "Y", "N"))
        sb.Append(DateText(qdtScreenAudit))
        ' Each screen value takes 8 characters.
        For Each screen As String In UcMFScreens1.GetValues(True)
            sb.Append(GetFixedLengthString(screen, 8, " "c, True))
        Next
        For Each cmb As TELTANORComboBox In {qcmbBx510Sort, qcmbBx512Sort, qcmbBx250Sort}
            sb.Append(ComboCode(cmb))
        Next
        sb.Append(If(qcbxPrintDeduction.Checked, "Y", "N"))
        sb.Append(If(qchkSuppressPPO.Checked, "Y", "N"))
        AppendTexts(sb, qgrpBxPAY510)
        sb.Append(ComboCode(qcmbBxRCA500Sort))
        sb.Append(ComboCode(qcmbBxCom))
        sb.Append(DateText(qdtTmPckrCmtFrom))
        sb.Append(DateText(qdtTmPckrCmtTo))
        AppendTexts(sb, qgrpBxRCA500)
        sb.Append(DateText(qdtTmPckrSer310F))
        sb.Append(DateText(qdtTmPckrSer310T))
        sb.Append(DateText(qdtTmPckrArFrom))
        sb.Append(DateText(qdtTmPckrArTo))
        ' The first two characters of the month text are sent, or two blanks when no month is
        ' selected.
        sb.Append(GetFixedLengthString(If(qcboMonth.SelectedIndex >= 0, qcboMonth.Text.Substring(0, 2), ""), 2, " "c, True))
        ' The run index is 0 to 4 and is sent as one digit. No selection sends "0".
        sb.Append(CStr(Math.Max(qcboMonthID.SelectedIndex, 0)))
        AppendTexts(sb, qgrpBxRCA310)
        AppendTexts(sb, qgrpBxRCA320)
        AppendTexts(sb, qgrpBxPAY615)
        AppendTexts(sb, qgrpBxPAY600)
        For Each cmb As ComboBox In {cboStubSelection, cboLocationBreak, cboBankInfo, cboSuppression}
            ' The bound SelectedValue is used, cut or padded to one character.
            sb.Append(GetFixedLengthString(If(cmb.SelectedValue Is Nothing, "", cmb.SelectedValue.ToString), 1, " "c, True))
        Next
        For Each cmb As TELTANORComboBox In {qcmbBx520Sort, qcmbBx520Detail, qcmbBx520Print, qcmbBx520Unbalanced, qcmbBx520CreateFIle}
            sb.Append(ComboCode(cmb))
        Next
        sb.Append(DateText(qdtCompareDate))
        sb.Append(GetFixedLengthString(qtxtBxSnapName.Text, 7, " "c, True))
        sb.Append(GetFixedLengthString(qtxtBxSnapDesc.Text, 30, " "c, True))
        sb.Append(If(qchkOverwrite.Checked, "Y", "N"))
        msgSend = sb.ToString
    End Sub

    ''' <summary>
    ''' The text boxes of a group, in tab order, each at its maximum length (upper case).
    ''' </summary>
    Private Shared Sub AppendTexts(ByVal sb As System.Text.StringBuilder, ByVal grp As Control)
        Dim boxes As New List(Of TextBox)
        ' Only text boxes placed directly in the group are collected. Boxes inside a nested
        ' container are not.
        For Each ctl As Control In grp.Controls
            If TypeOf ctl Is TextBox Then boxes.Add(DirectCast(ctl, TextBox))
        Next
        ' Sorting by TabIndex fixes the field order whatever the order of the Controls collection.
        For Each box As TextBox In boxes.OrderBy(Function(b) b.TabIndex)
            ' A MaxLength from 1 to 99 sets the width, and anything else gives 30. The default
            ' MaxLength of 32767 therefore sends 30 characters.
            Dim width As Integer = If(box.MaxLength > 0 AndAlso box.MaxLength < 100, box.MaxLength, 30)
            sb.Append(GetFixedLengthString(box.Text.ToUpper, width, " "c, True))
        Next
    End Sub

    ''' <summary>
    ''' The code in front of " - " of the chosen item ("1 - Name" gives "1"); a blank for the
    ''' "Select One ..." placeholder.
    ''' </summary>
    Private Shared Function ComboCode(ByVal cmb As ComboBox) As String
        ' The placeholder at index 0, or no selection, returns one blank, so the field keeps its
        ' width.
        If cmb.SelectedIndex < 1 OrElse cmb.SelectedItem Is Nothing Then Return " "
        Dim text As String = cmb.SelectedItem.ToString
        Dim dash As Integer = text.IndexOf(" - ")
        ' Only the first character is returned, so "12 - Name" gives "1". Text without " - " also
        ' gives its first character.
        Return If(dash > 0, text.Substring(0, dash), text).Substring(0, 1)
    End Function

    ''' <summary>
    ''' MMDDCCYY; a cleared date is 8 blanks.
    ''' </summary>
    Private Shared Function DateText(ByVal picker As TELTANORDateTimePicker2) As String
        ' Both returns are 8 characters, so a cleared date keeps the fields after it in place.
        If isZeroDate(picker.DateOnScreen) Then Return Space(8)
        Return GetFixedLengthString(getMMDDCCYYStringFromDate(picker.DateOnScreen), 8, " "c, True)
    End Function

#End Region

End Class
