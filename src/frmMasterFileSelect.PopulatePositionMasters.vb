' Fills the master-file picker's source list for positions, job categories, formats, absence
' reasons, work calendars and contract types, and pre-selects the codes already typed on the
' screen that opened it. Each routine first reads the entered codes from the calling form, chosen
' by strCallingForm, into the shared arrayEntryValue slots and hides the list boxes that form does
' not use. It then walks its records and adds each description to qlstBxFrom. A record whose code
' matches a slot sets arrayEntryFound for that slot and is passed to AddTo or AddToPlan, and
' FillTo or FillToPos runs last to complete the destination side. Records come from
' district-filtered DataTables, dictionaries or an array, and are read through _MySocketProxy when
' the local copy is empty.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "Populate List Boxes"

    ''' <summary>
    ''' Lists positions for strDistrict and marks those whose Value was typed into the user
    ''' control's code boxes.
    ''' </summary>
    Private Sub PopulatePosition()

        Dim intDictCounter As Integer
        Dim isPositions As DataRow() = Nothing

        HidePlanCodes()
        ' Positions are read from the server only when the table holds no rows, so a table that
        ' already holds rows is reused as loaded.
        If _PositionsDataTable.Rows.Count = 0 Then GetPositions(_MySocketProxy, strDistrict)

        Select Case strCallingForm
            Case "user control"
                With _UCPositions
                    ' Only rows whose District equals strDistrict are listed. The filter text is
                    ' built by concatenation, so strDistrict must already be a literal the
                    ' District column can compare against.
                    isPositions = _PositionsDataTable.Select("District = " & strDistrict)

                    ' Slots 0 to 9 take the user control's ten code boxes. Slots 10 to 19 are not
                    ' written here and keep whatever they held before.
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

                    HideListBoxes10()
                End With
        End Select

        'positions
        With qlstBxFrom
            'Use Merged Tables
            For Each dtrRow As DataRow In isPositions
                ' Every listed position goes into the source list. The inner loop then checks it
                ' against all 20 slots, so AddTo is called once for each slot holding that code.
                .Items.Add(dtrRow("Description").ToString)
                For intDictCounter = 0 To 19
                    ' Both sides are trimmed, so a box holding "A1 " matches a Value of "A1".
                    If arrayEntryValue(intDictCounter).ToString.Trim = dtrRow("Value").ToString.Trim Then
                        arrayEntryFound(intDictCounter) = True
                        AddTo(dtrRow("Description").ToString)
                    End If
                Next
            Next
        End With
        'Positions
        FillTo()

    End Sub

    ''' <summary>
    ''' Job categories are read for the user's own district when the table is empty. pps810 lists
    ''' the whole table, while the user control lists only rows for strDistrict.
    ''' </summary>
    Private Sub PopulateJobCategory()

        Dim intDictCounter As Integer
        Dim isJobCategory As DataRow() = Nothing

        HidePlanCodes()
        If _JobCategoryDataTable.Rows.Count = 0 Then GetJobCategoryRecords(_MySocketProxy, TELTANORClass.UserDiNo)

        Select Case strCallingForm
            Case "pps810"
                ' pps810 fills slots 0 to 9 from its job category boxes and builds no filtered row
                ' set, because its listing below walks the full table.
                With My.Forms.frmReport.PPS810
                    arrayEntryValue(0) = .qtxtJobCat1.Text
                    arrayEntryValue(1) = .qtxtJobCat2.Text
                    arrayEntryValue(2) = .qtxtJobCat3.Text
                    arrayEntryValue(3) = .qtxtJobCat4.Text
                    arrayEntryValue(4) = .qtxtJobCat5.Text
                    arrayEntryValue(5) = .qtxtJobCat6.Text
                    arrayEntryValue(6) = .qtxtJobCat7.Text
                    arrayEntryValue(7) = .qtxtJobCat8.Text
                    arrayEntryValue(8) = .qtxtJobCat9.Text
                    arrayEntryValue(9) = .qtxtJobCat10.Text

                    HideListBoxes10()
                End With
            Case "user control"
                With _UCJobCategory
                    isJobCategory = _JobCategoryDataTable.Select("District = " & strDistrict)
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

                    HideListBoxes10()
                End With
        End Select

        'job categories
        With qlstBxFrom
            Select Case strCallingForm
                Case "pps810"

                    ' Descriptions are padded to at least four characters on this screen, so "AB"
                    ' shows as "AB  " and longer text is unchanged. The same padded text goes to
                    ' AddTo, so a destination entry reads exactly like its source entry.
                    For Each dtrRow As DataRow In _JobCategoryDataTable.Rows
                        'Use Merged Table
                        .Items.Add(dtrRow("Description").ToString.PadRight(4))

                        For intDictCounter = 0 To 19
                            If arrayEntryValue(intDictCounter).ToString.Trim = dtrRow("Value").ToString.Trim Then
                                arrayEntryFound(intDictCounter) = True
                                'Use Merged Table
                                AddTo(dtrRow("Description").ToString.PadRight(4))
                            End If
                        Next
                    Next

                Case "user control"
                    For Each dtrRow As DataRow In isJobCategory
                        .Items.Add(dtrRow("Description").ToString)
                        For intDictCounter = 0 To 19
                            If arrayEntryValue(intDictCounter).ToString.Trim = dtrRow("Value").ToString.Trim Then
                                arrayEntryFound(intDictCounter) = True
                                AddTo(dtrRow("Description").ToString)
                            End If
                        Next
                    Next

            End Select
        End With
        'Job Categories
        FillTo()

    End Sub

    ''' <summary>
    ''' Chooses the format rows and the entered code from both strCallingForm and strMFType. jh0010
    ''' and jh0100 use a single slot, while the user control reads as many boxes as it reports.
    ''' </summary>
    Private Sub PopulateFormatID()

        Dim intDictCounter As Integer
        Dim isFormatID As DataRow() = Nothing

        HidePlanCodes()

        Select Case strCallingForm
            Case "jh0010"
                ' jh0010 shows one list box and reads one code into slot 0, taken from the format
                ' box or the copy-from box depending on strMFType.
                HideListBoxes1()

                Select Case strMFType
                    Case "format"
                        isFormatID = _FormatDataTable.Select("District = " & strDistrict)

                        With _frmJH0010
                            arrayEntryValue(0) = .qtxtFormatID.Text
                        End With

                    Case "format copy"
                        'Call the below function if the data does not exist in the Merged DataTable
                        isFormatID = If(strDistrict.Trim = "", New DataRow() {}, _FormatDataTable.Select("District = " & strDistrict))
                        ' Formats for another district are fetched on demand. With UserDiNo "7"
                        ' the own district is "007", so strDistrict "012" with no rows calls
                        ' GetFormatList, while "007" or a blank district does not.
                        If isFormatID.Length = 0 And strDistrict <> TELTANORClass.UserDiNo.PadLeft(3, CChar("0")) And strDistrict.Trim <> "" Then
                            GetFormatList(_MySocketProxy, strDistrict)
                            isFormatID = _FormatDataTable.Select("District = " & strDistrict)
                        End If

                        With _frmJH0010
                            arrayEntryValue(0) = .qtxtCopyFrom.Text
                        End With

                End Select

            ' jh0100 reads its single format code from the JH0100 panel of the report form.
            Case "jh0100"
                HideListBoxes1()
                isFormatID = _FormatDataTable.Select("District = " & strDistrict)
                arrayEntryValue(0) = _frmReport.JH0100.qtxtFormatID.Text

            Case "user control"
                With _UCFormat
                    isFormatID = _FormatDataTable.Select("District = " & strDistrict)

                    ' _UCFormat.Count sets how many code boxes are read. With Count 3, qtbCode1 to
                    ' qtbCode3 fill slots 0 to 2. A box name missing from the control's Controls
                    ' collection is skipped, and its slot is left as it was.
                    Dim intCounter As Integer = _UCFormat.Count
                    For intCode As Integer = 1 To intCounter

                        Dim qTextBox As String = "qtbCode" & intCode.ToString

                        If (_UCFormat.Controls.ContainsKey(qTextBox)) Then
                            Dim oControl As TELTANORTextBox
                            oControl = _UCFormat.Controls(qTextBox)
                            arrayEntryValue(intCode - 1) = oControl.Text
                        End If
                    Next

                    ' List boxes from "qlstbx" plus Count up to qlstbx19 are hidden. With Count 3,
                    ' that is qlstbx3 to qlstbx19. Names not found in the form's Controls
                    ' collection are ignored.
                    For intCounter2 As Integer = _UCFormat.Count To 19

                        Dim qListBox As String = "qlstbx" & intCounter2.ToString

                        If (Me.Controls.ContainsKey(qListBox)) Then
                            Dim oControl As ListBox
                            oControl = Me.Controls(qListBox)
                            oControl.Visible = False
                        End If
                    Next

                End With
        End Select

        ' A program opened from the tree has not read its district's formats; they are read here once.
        If isFormatID IsNot Nothing AndAlso isFormatID.Length = 0 AndAlso strCallingForm <> "jh0010" Then
            ' jh0010 is excluded because its copy case already fetches on demand. Other callers
            ' fetch once when the district has no rows, and a Nothing array skips this step.
            GetFormatList(_MySocketProxy, strDistrict)
            isFormatID = _FormatDataTable.Select("District = " & strDistrict)
        End If

        'format code
        With qlstBxFrom
            ' Matching works as for positions: Description is shown, and Value is compared with
            ' every slot after trimming.
            For Each dtrRow As DataRow In isFormatID
                'Use Merged Table
                .Items.Add(dtrRow("Description").ToString)
                For intDictCounter = 0 To 19
                    If arrayEntryValue(intDictCounter).ToString.Trim = dtrRow("Value").ToString.Trim Then
                        arrayEntryFound(intDictCounter) = True
                        'Use Merged Table
                        AddTo(dtrRow("Description").ToString)
                    End If
                Next
            Next
        End With
        'Format ID/Copy
        FillTo()

    End Sub

    ''' <summary>
    ''' Absence reasons come from _AbsReasonDictionary, and nothing here loads it. If the dictionary
    ''' is empty, the source list stays empty and no slot is marked found.
    ''' </summary>
    Private Sub PopulateAbsenceReason()

        Dim intDictCounter As Integer

        Select Case strCallingForm
            Case "abti20"

                With My.Forms.frmReport.ABTI20
                    Select Case strMFType
                        ' For abti20, only strMFType "absence reason main" reads anything. Nine
                        ' main codes go into slots 0 to 8, and the matching extension boxes are
                        ' shown beside them in the level labels under an "Ext" heading.
                        Case "absence reason main"
                            arrayEntryValue(0) = .qtxtMain1.Text
                            arrayEntryValue(1) = .qtxtMain2.Text
                            arrayEntryValue(2) = .qtxtMain3.Text
                            arrayEntryValue(3) = .qtxtMain4.Text
                            arrayEntryValue(4) = .qtxtMain5.Text
                            arrayEntryValue(5) = .qtxtMain6.Text
                            arrayEntryValue(6) = .qtxtMain7.Text
                            arrayEntryValue(7) = .qtxtMain8.Text
                            arrayEntryValue(8) = .qtxtMain9.Text

                            Me.qlblColHeading2.Text = "Ext"
                            Me.qlblLevel1.Text = .qtxtExt1.Text
                            Me.qlblLevel2.Text = .qtxtExt2.Text
                            Me.qlblLevel3.Text = .qtxtExt3.Text
                            Me.qlblLevel4.Text = .qtxtExt4.Text
                            Me.qlblLevel5.Text = .qtxtExt5.Text
                            Me.qlblLevel6.Text = .qtxtExt6.Text
                            Me.qlblLevel7.Text = .qtxtExt7.Text
                            Me.qlblLevel8.Text = .qtxtExt8.Text
                            Me.qlblLevel9.Text = .qtxtExt9.Text

                            ' This screen switches to the nine-line layout and single selection.
                            ' HidePlanCodes is not called on this path, unlike the other routines,
                            ' which call it.
                            AddItem9()
                            HideListBoxes9()
                            HidePlanCodes9()
                            qlstBxFrom.SelectionMode = Windows.Forms.SelectionMode.One
                    End Select
                End With

            Case "abt500"
                ' abt500 uses all 20 slots, one for each AR box.
                HidePlanCodes()

                With My.Forms.frmReport.ABT500
                    arrayEntryValue(0) = .qtxtAR1.Text
                    arrayEntryValue(1) = .qtxtAR2.Text
                    arrayEntryValue(2) = .qtxtAR3.Text
                    arrayEntryValue(3) = .qtxtAR4.Text
                    arrayEntryValue(4) = .qtxtAR5.Text
                    arrayEntryValue(5) = .qtxtAR6.Text
                    arrayEntryValue(6) = .qtxtAR7.Text
                    arrayEntryValue(7) = .qtxtAR8.Text
                    arrayEntryValue(8) = .qtxtAR9.Text
                    arrayEntryValue(9) = .qtxtAR10.Text
                    arrayEntryValue(10) = .qtxtAR11.Text
                    arrayEntryValue(11) = .qtxtAR12.Text
                    arrayEntryValue(12) = .qtxtAR13.Text
                    arrayEntryValue(13) = .qtxtAR14.Text
                    arrayEntryValue(14) = .qtxtAR15.Text
                    arrayEntryValue(15) = .qtxtAR16.Text
                    arrayEntryValue(16) = .qtxtAR17.Text
                    arrayEntryValue(17) = .qtxtAR18.Text
                    arrayEntryValue(18) = .qtxtAR19.Text
                    arrayEntryValue(19) = .qtxtAR20.Text
                End With

        End Select

        'Absence reason
        With qlstBxFrom
            For Each oBase As KeyValuePair(Of String, IMasterfileRetriever) In _AbsReasonDictionary

                Dim strAbsReasonCode As String = CType(oBase.Value, PERPAY.M_ABS_REASON).Code
                ' Only reasons whose Dist equals the user's district and whose code is not blank
                ' are listed, so a reason for another district is never shown or matched.
                If CType(oBase.Value, PERPAY.M_ABS_REASON).Dist = TELTANORClass.UserDiNo AndAlso strAbsReasonCode.Trim <> "" Then
                    ' Display text is the code padded to two characters, then " - ", then the
                    ' name. Code "S" with name "Sick" gives "S  - Sick".
                    .Items.Add(strAbsReasonCode.ToString.PadRight(2) & " - " & CType(oBase.Value, PERPAY.M_ABS_REASON).Name)
                    For intDictCounter = 0 To 19
                        If arrayEntryValue(intDictCounter).ToString.Trim = strAbsReasonCode.ToString.Trim Then
                            arrayEntryFound(intDictCounter) = True
                            ' abt500 appends matches through AddTo. Every other caller passes the
                            ' slot index with the text to AddToPlan, and the fill call chosen at
                            ' the end follows the same split.
                            If strCallingForm = "abt500" Then
                                AddTo(strAbsReasonCode.ToString.PadRight(2) & " - " & CType(oBase.Value, PERPAY.M_ABS_REASON).Name)
                            Else
                                AddToPlan(strAbsReasonCode.ToString.PadRight(2) & " - " & CType(oBase.Value, PERPAY.M_ABS_REASON).Name, intDictCounter)
                            End If
                        End If
                    Next
                End If
            Next
        End With
        'Absence Reason
        Select Case strCallingForm
            Case "abti20"
                ' abti20 finishes with FillToPos to go with the slot-indexed AddToPlan calls
                ' above. Every other caller uses FillTo.
                FillToPos()
            Case Else
                FillTo()
        End Select

    End Sub

    Private Sub PopulateWorkCalendar()

        Dim intRow As Integer
        Dim intDictCounter As Integer

        HidePlanCodes()
        ' Work calendars are read for the user's district and the full year obtained from
        ' UserYear, only while _WorkCalendar is Nothing. An array already loaded is reused.
        If _WorkCalendar Is Nothing Then GetWorkCalendarRecords(_MySocketProxy, TELTANORClass.UserDiNo, getFullYear(TELTANORClass.UserYear))

        Select Case strCallingForm
            Case "pcn300"
                With My.Forms.frmReport.PCN300
                    arrayEntryValue(0) = .qtxtWorkCal1.Text
                    arrayEntryValue(1) = .qtxtWorkCal2.Text
                    arrayEntryValue(2) = .qtxtWorkCal3.Text
                    arrayEntryValue(3) = .qtxtWorkCal4.Text
                    arrayEntryValue(4) = .qtxtWorkCal5.Text
                    arrayEntryValue(5) = .qtxtWorkCal6.Text
                    arrayEntryValue(6) = .qtxtWorkCal7.Text
                    arrayEntryValue(7) = .qtxtWorkCal8.Text
                    arrayEntryValue(8) = .qtxtWorkCal9.Text
                    arrayEntryValue(9) = .qtxtWorkCal10.Text

                    HideListBoxes10()
                End With
        End Select

        'work calendar
        With qlstBxFrom
            ' Walks the array by index up to its upper bound. Each entry shows its Calendar padded
            ' to four characters, so calendar 12 shows as "12   - Name", and that Calendar text is
            ' what the slots are compared with.
            For intRow = 0 To UBound(_WorkCalendar)
                .Items.Add(_WorkCalendar(intRow).Calendar.ToString.PadRight(4) & " - " & _WorkCalendar(intRow).Name)
                For intDictCounter = 0 To 19
                    If arrayEntryValue(intDictCounter).ToString.Trim = _WorkCalendar(intRow).Calendar.ToString.Trim Then
                        arrayEntryFound(intDictCounter) = True
                        AddTo(_WorkCalendar(intRow).Calendar.ToString.PadRight(4) & " - " & _WorkCalendar(intRow).Name)
                    End If
                Next
            Next
        End With
        'Work calendars
        FillTo()

    End Sub

    ''' <summary>
    ''' Four report screens supply contract type codes, each through ten boxes into slots 0 to 9,
    ''' and all of them share one dictionary for the listing.
    ''' </summary>
    Private Sub PopulateContractType()

        Dim intDictCounter As Integer

        HidePlanCodes()

        Select Case strCallingForm
            Case "pcn300"
                With My.Forms.frmReport.PCN300
                    arrayEntryValue(0) = .qtxtContractType1.Text
                    arrayEntryValue(1) = .qtxtContractType2.Text
                    arrayEntryValue(2) = .qtxtContractType3.Text
                    arrayEntryValue(3) = .qtxtContractType4.Text
                    arrayEntryValue(4) = .qtxtContractType5.Text
                    arrayEntryValue(5) = .qtxtContractType6.Text
                    arrayEntryValue(6) = .qtxtContractType7.Text
                    arrayEntryValue(7) = .qtxtContractType8.Text
                    arrayEntryValue(8) = .qtxtContractType9.Text
                    arrayEntryValue(9) = .qtxtContractType10.Text

                    HideListBoxes10()
                End With

            Case "pcn510"
                With My.Forms.frmReport.PCN510
                    arrayEntryValue(0) = .qtxtContType1.Text
                    arrayEntryValue(1) = .qtxtContType2.Text
                    arrayEntryValue(2) = .qtxtContType3.Text
                    arrayEntryValue(3) = .qtxtContType4.Text
                    arrayEntryValue(4) = .qtxtContType5.Text
                    arrayEntryValue(5) = .qtxtContType6.Text
                    arrayEntryValue(6) = .qtxtContType7.Text
                    arrayEntryValue(7) = .qtxtContType8.Text
                    arrayEntryValue(8) = .qtxtContType9.Text
                    arrayEntryValue(9) = .qtxtContType10.Text

                    HideListBoxes10()
                End With

            Case "pcn610"
                With My.Forms.frmReport.PCN610
                    arrayEntryValue(0) = .qtxtContType1.Text
                    arrayEntryValue(1) = .qtxtContType2.Text
                    arrayEntryValue(2) = .qtxtContType3.Text
                    arrayEntryValue(3) = .qtxtContType4.Text
                    arrayEntryValue(4) = .qtxtContType5.Text
                    arrayEntryValue(5) = .qtxtContType6.Text
                    arrayEntryValue(6) = .qtxtContType7.Text
                    arrayEntryValue(7) = .qtxtContType8.Text
                    arrayEntryValue(8) = .qtxtContType9.Text
                    arrayEntryValue(9) = .qtxtContType10.Text

                    HideListBoxes10()
                End With
            Case "pcn900"
                With My.Forms.frmReport.PCN900
                    arrayEntryValue(0) = .qtxtContType1.Text
                    arrayEntryValue(1) = .qtxtContType2.Text
                    arrayEntryValue(2) = .qtxtContType3.Text
                    arrayEntryValue(3) = .qtxtContType4.Text
                    arrayEntryValue(4) = .qtxtContType5.Text
                    arrayEntryValue(5) = .qtxtContType6.Text
                    arrayEntryValue(6) = .qtxtContType7.Text
                    arrayEntryValue(7) = .qtxtContType8.Text
                    arrayEntryValue(8) = .qtxtContType9.Text
                    arrayEntryValue(9) = .qtxtContType10.Text

                    HideListBoxes10()
                End With
        End Select

        'contract type
        With qlstBxFrom
            ' Contract types are not filtered by district, unlike absence reasons. Every
            ' dictionary entry is listed as the code padded to two characters, " - " and the name,
            ' and is compared by its trimmed code.
            For Each oBase As KeyValuePair(Of String, IMasterfileRetriever) In _ContractTypeDictionary
                Dim strContType As String = CType(oBase.Value, PERPAY.M_CONTRACT_TYPE).Code
                .Items.Add(strContType.ToString.PadRight(2) & " - " & CType(oBase.Value, PERPAY.M_CONTRACT_TYPE).Name)
                For intDictCounter = 0 To 19
                    If arrayEntryValue(intDictCounter).ToString.Trim = strContType.ToString.Trim Then
                        arrayEntryFound(intDictCounter) = True
                        AddTo(strContType.ToString.PadRight(2) & " - " & CType(oBase.Value, PERPAY.M_CONTRACT_TYPE).Name)
                    End If
                Next
            Next
        End With
        'Contract Type
        FillTo()

    End Sub

#End Region

End Class
