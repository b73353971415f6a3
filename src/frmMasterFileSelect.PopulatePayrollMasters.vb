' Fills the form's source list qlstBxFrom with the choices for one kind of payroll master data,
' and marks the codes the caller already holds. Every Populate method calls HidePlanCodes first
' and FillTo last. In between, when strCallingForm names the expected caller, the caller's current
' codes are copied into the shared arrayEntryValue slots and unused qlstbx list boxes are hidden.
' Then one display line is added per source row, and each row whose code equals a filled slot sets
' that slot's arrayEntryFound flag and passes the same display line to AddTo. Some sources are
' DataTables loaded only on first use; others are fixed lists, dictionaries or settings the form
' already holds.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region " Batch "
    ''' <summary>
    ''' Lists only payroll batches whose PbcStatus is "Open". The caller's batch numbers are read
    ''' from the _UCBatch user control.
    ''' </summary>
    Private Sub PopulateBatch()
        ' batch
        If dtPayBatch.Columns.Count = 0 Then
            GetPayBatch(_MySocketProxy, TELTANORClass.UserYear)
        End If
        Call HidePlanCodes()

        ' Only the "user control" caller is handled. For any other strCallingForm value,
        ' arrayEntryValue keeps whatever it already held.
        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries
                With _UCBatch
                    ' The control's Count is kept in _intcount as well as driving the two loops
                    ' below.
                    _intcount = .Count

                    ' Text box qtbCode1 goes to slot 0, qtbCode2 to slot 1, and so on. A missing
                    ' text box leaves its slot unchanged.
                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    ' Unqualified Controls here is the form's own collection, not the user
                    ' control's. With Count = 3, list boxes qlstbx3 through qlstbx19 are hidden if
                    ' present.
                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With

        End Select

        With qlstBxFrom
            For Each row As DataRow In dtPayBatch.Rows

                ' Batches in any other status are neither listed nor matched, so a caller's code
                ' for a closed batch never sets its found flag.
                If row.Item("PbcStatus").ToString = "Open" Then
                    ' The number is zero-padded to four digits and the description trimmed, e.g.
                    ' PbcNo 7 and " Weekly " give "0007 - Weekly".
                    .Items.Add(row.Item("PbcNo").ToString.PadLeft(4, "0"c) & " - " & Trim(row.Item("PbcDesc").ToString))


                    ' Matching compares the trimmed stored PbcNo, not the padded display text.
                    ' Only slots 0 to 10 are checked. If the same number sits in two slots, AddTo
                    ' is called once for each.
                    For index = 0 To 10
                        If arrayEntryValue(index).ToString.Trim = row.Item("PbcNo").ToString.Trim Then
                            arrayEntryFound(index) = True
                            AddTo(row.Item("PbcNo").ToString.PadLeft(4, "0"c) & " - " & Trim(row.Item("PbcDesc").ToString))
                        End If
                    Next

                End If
            Next
        End With

        ' FillTo runs only after every row has been listed and every match passed to AddTo.
        Call FillTo()
    End Sub
#End Region
#Region " Transaction Code "
    ''' <summary>
    ''' Lists every transaction code and site from the payroll batching table, with no status
    ''' filter. The caller's codes come from _UCTranCode.
    ''' </summary>
    Private Sub PopulateTranCode()
        ' Trancode
        If dtPayrollBatching.Columns.Count = 0 Then
            GetPayBatchTransactions(_MySocketProxy, TELTANORClass.UserYear)
        End If
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries
                With _UCTranCode
                    _intcount = .Count

                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In dtPayrollBatching.Rows

                ' Code and site are each right-padded with spaces to four characters, e.g. "AB"
                ' and "1" give "AB   - 1   ".
                .Items.Add(row.Item("TransactionCode").ToString.PadRight(4, " "c) & " - " & row.Item("Site").ToString.PadRight(4, " "c))

                ' Matching uses the trimmed TransactionCode only, so the site plays no part in
                ' which slot is found.
                For index = 0 To 10
                    If arrayEntryValue(index).ToString.Trim = row.Item("TransactionCode").ToString.Trim Then
                        arrayEntryFound(index) = True
                        ' AddTo receives the same "code - site" text as the matching list
                        ' entry.
                        AddTo(row.Item("TransactionCode").ToString.PadRight(4, " "c) & " - " & row.Item("Site").ToString.PadRight(4, " "c))
                    End If
                Next

            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region " Pay name "
    ''' <summary>
    ''' Lists pay names by their Value column. The caller's codes come from _UCPayName.
    ''' </summary>
    Private Sub PopulatePayName()
        ' On first use the table is given a "Value" key column and a "Description" text column
        ' before GetPayNameList is called. Later calls skip both steps and reuse the rows already
        ' held.
        If _PayNameDataTable.Columns.Count = 0 Then
            Dim dcFirst As New DataColumn("Value")
            Dim pk(1) As DataColumn
            pk(0) = dcFirst
            _PayNameDataTable.Clear()
            _PayNameDataTable.Columns.Clear()
            _PayNameDataTable.Columns.Add(dcFirst)
            _PayNameDataTable.Columns.Add("Description", Type.GetType("System.String"))
            ' Value is the primary key, so the table cannot hold two rows with the same Value.
            _PayNameDataTable.PrimaryKey = pk

            Call GetPayNameList(_MySocketProxy)
        End If
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries
                With _UCPayName
                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In _PayNameDataTable.Rows

                ' Only the Value is shown, right-padded to six characters. The Description column
                ' is not displayed.
                .Items.Add(row.Item("Value").ToString.PadRight(6, " "c))

                For index = 0 To 10
                    If arrayEntryValue(index).ToString.Trim = row.Item("Value").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("Value").ToString.PadRight(6, " "c))
                    End If
                Next

            Next

        End With

        Call FillTo()
    End Sub
#End Region
#Region " Pay Accrual Screen "
    ''' <summary>
    ''' Offers a fixed list of seven screens in a set order. Each two-letter code matches a slot by
    ''' exact trimmed text.
    ''' </summary>
    Private Sub PopulateScreen()
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries

                With _UCScreen
                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With
        End Select

        With qlstBxFrom
            ' Each screen is added, then slots 0 to 10 are checked for its code, so matched
            ' screens reach AddTo in the same order as the list.
            .Items.Add("MA - Demographic")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "MA" Then
                    arrayEntryFound(index) = True
                    AddTo("MA - Demographic")
                End If
            Next

            .Items.Add("TE - Termination")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "TE" Then
                    arrayEntryFound(index) = True
                    AddTo("TE - Termination")
                End If
            Next

            .Items.Add("W4 - W4/Control Data")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "W4" Then
                    arrayEntryFound(index) = True
                    AddTo("W4 - W4/Control Data")
                End If
            Next

            .Items.Add("AP - Direct Deposit")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "AP" Then
                    arrayEntryFound(index) = True
                    AddTo("AP - Direct Deposit")
                End If
            Next

            .Items.Add("PD - Deductions")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "PD" Then
                    arrayEntryFound(index) = True
                    AddTo("PD - Deductions")
                End If
            Next

            .Items.Add("PR - Pay Lines")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "PR" Then
                    arrayEntryFound(index) = True
                    AddTo("PR - Pay Lines")
                End If
            Next

            .Items.Add("TC - Time Card Entry")

            For index = 0 To 10
                If arrayEntryValue(index).ToString.Trim = "TC" Then
                    arrayEntryFound(index) = True
                    AddTo("TC - Time Card Entry")
                End If
            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region " Rule Set "
    ''' <summary>
    ''' Lists rule sets from _dtMFRuleSetDisplay, which this method does not load. The caller's
    ''' codes come from _UCRuleSet.
    ''' </summary>
    Private Sub PopulateRuleSet()
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries

                With _UCRuleSet
                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In _dtMFRuleSetDisplay.Rows

                ' The "Rule Set" value is right-padded to six characters. The trimmed value is
                ' used for matching.
                .Items.Add(row.Item("Rule Set").ToString.PadRight(6, " "c))

                For index = 0 To 10
                    If arrayEntryValue(index).ToString.Trim = row.Item("Rule Set").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("Rule Set").ToString.PadRight(6, " "c))
                    End If
                Next

            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region " Program "
    ''' <summary>
    ''' Reads five fixed text boxes from _UCProgram rather than walking the control's Count, and
    ''' then calls HideListBoxes5.
    ''' </summary>
    Private Sub PopulateProgram()
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                With _UCProgram
                    ' Slots 5 to 10 are not written here, so the match loop below sees whatever
                    ' they already held.
                    arrayEntryValue(0) = CType(.qtbCode1, TELTANORTextBox).Text
                    arrayEntryValue(1) = CType(.qtbCode2, TELTANORTextBox).Text
                    arrayEntryValue(2) = CType(.qtbCode3, TELTANORTextBox).Text
                    arrayEntryValue(3) = CType(.qtbCode4, TELTANORTextBox).Text
                    arrayEntryValue(4) = CType(.qtbCode5, TELTANORTextBox).Text

                    Call HideListBoxes5()
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In _dtMFProgram.Rows
                ' The program code is right-padded to eight characters before its description,
                ' e.g. "PAY" gives "PAY      - " followed by the description.
                .Items.Add(row.Item("Program").ToString.PadRight(8, " "c) & " - " & row.Item("Description").ToString)

                For index = 0 To 10
                    If arrayEntryValue(index).ToString.Trim = row.Item("Program").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("Program").ToString.PadRight(8, " "c) & " - " & row.Item("Description").ToString)
                    End If
                Next
            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region "System ID"
    ''' <summary>
    ''' Lists system IDs from dtID, which this method does not load. The caller's five codes come
    ''' from fixed text boxes on _UCSystemID.
    ''' </summary>
    Private Sub PopulateSystemID()
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                With _UCSystemID
                    arrayEntryValue(0) = CType(.qtbCode1, TELTANORTextBox).Text
                    arrayEntryValue(1) = CType(.qtbCode2, TELTANORTextBox).Text
                    arrayEntryValue(2) = CType(.qtbCode3, TELTANORTextBox).Text
                    arrayEntryValue(3) = CType(.qtbCode4, TELTANORTextBox).Text
                    arrayEntryValue(4) = CType(.qtbCode5, TELTANORTextBox).Text

                    Call HideListBoxes5()
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In dtID.Rows

                ' PadRight(2) only widens one-character IDs, e.g. "A" becomes "A  - " followed by
                ' the name. Longer IDs are shown unchanged.
                .Items.Add(row.Item("System ID").ToString.PadRight(2, " "c) & " - " & row.Item("Name").ToString)

                For index = 0 To 10
                    If arrayEntryValue(index).ToString.Trim = row.Item("System ID").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("System ID").ToString.PadRight(2, " "c) & " - " & row.Item("Name").ToString)
                    End If
                Next

            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region " Prest Code "
    ''' <summary>
    ''' Preset codes come from the PAT030 form rather than a user control, and only its single
    ''' preset text box is read, into slot 0.
    ''' </summary>
    Private Sub PopulatePrest()
        Call HidePlanCodes()

        Select Case strCallingForm
            ' HideListBoxes1 is called because this caller supplies one code.
            Case "pat030"
                With _frmPAT030
                    arrayEntryValue(0) = CType(.qtxtPresetCode, TELTANORTextBox).Text

                    Call HideListBoxes1()
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In _PresetDataTable.Rows
                .Items.Add(row.Item("Value").ToString)

                ' Unlike the user-control lists, this scan covers all slots 0 to 19.
                For index = 0 To 19
                    If arrayEntryValue(index).ToString.Trim = row.Item("Value").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("Value").ToString)
                    End If
                Next
            Next
        End With

        Call FillTo()
    End Sub
#End Region
#Region "Deduction Class"
    ''' <summary>
    ''' Lists the hundred deduction classes 00 to 99, generated here rather than read from a table.
    ''' The caller's ten codes come from _UCVDClass.
    ''' </summary>
    Private Sub PopulateDeductionClass()
        Call HidePlanCodes()
        Select Case strCallingForm
            Case "user control"
                With _UCVDClass
                    arrayEntryValue(0) = CType(.qtbCode1, TELTANORTextBox).Text
                    arrayEntryValue(1) = CType(.qtbCode2, TELTANORTextBox).Text
                    arrayEntryValue(2) = CType(.qtbCode3, TELTANORTextBox).Text
                    arrayEntryValue(3) = CType(.qtbCode4, TELTANORTextBox).Text
                    arrayEntryValue(4) = CType(.qtbCode5, TELTANORTextBox).Text
                    arrayEntryValue(5) = CType(.qtbCode6, TELTANORTextBox).Text
                    arrayEntryValue(6) = CType(.qtbCode7, TELTANORTextBox).Text
                    arrayEntryValue(7) = CType(.qtbCode8, TELTANORTextBox).Text
                    arrayEntryValue(8) = CType(.qtbCode9, TELTANORTextBox).Text
                    arrayEntryValue(9) = CType(.qtbCode10, TELTANORTextBox).Text
                    Call HideListBoxes10()
                End With
        End Select

        With qlstBxFrom
            ' Each class number is zero-padded to two digits, e.g. 5 gives "05".
            For intCounter As Integer = 0 To 99
                .Items.Add(intCounter.ToString.PadLeft(2, "0"c))

                For index = 0 To 19
                    ' The comparison is with the padded text, so a slot must hold "05", not "5",
                    ' to match class 5.
                    If arrayEntryValue(index).ToString.Trim = intCounter.ToString.PadLeft(2, "0"c) Then
                        arrayEntryFound(index) = True
                        AddTo(intCounter.ToString.PadLeft(2, "0"c))
                    End If
                Next
            Next
        End With

        Call FillTo()
    End Sub

#End Region
#Region "Bonus Code"
    ''' <summary>
    ''' Lists bonus codes from _BonusCodeDictionary. The caller's ten codes come from _UCBonusCode.
    ''' </summary>
    Private Sub PopulateBonusCode()
        Call HidePlanCodes()
        Select Case strCallingForm
            Case "user control"
                With _UCBonusCode
                    arrayEntryValue(0) = CType(.qtbCode1, TELTANORTextBox).Text
                    arrayEntryValue(1) = CType(.qtbCode2, TELTANORTextBox).Text
                    arrayEntryValue(2) = CType(.qtbCode3, TELTANORTextBox).Text
                    arrayEntryValue(3) = CType(.qtbCode4, TELTANORTextBox).Text
                    arrayEntryValue(4) = CType(.qtbCode5, TELTANORTextBox).Text
                    arrayEntryValue(5) = CType(.qtbCode6, TELTANORTextBox).Text
                    arrayEntryValue(6) = CType(.qtbCode7, TELTANORTextBox).Text
                    arrayEntryValue(7) = CType(.qtbCode8, TELTANORTextBox).Text
                    arrayEntryValue(8) = CType(.qtbCode9, TELTANORTextBox).Text
                    arrayEntryValue(9) = CType(.qtbCode10, TELTANORTextBox).Text
                    Call HideListBoxes10()
                End With
        End Select

        With qlstBxFrom
            ' Each dictionary value is cast to M_PC_BONUS_CODE, so any other value type would make
            ' the cast throw.
            For Each kvp In _BonusCodeDictionary
                Dim tmpCode As String = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.M_PC_BONUS_CODE).MpbCode
                Dim tmpDino As String = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.M_PC_BONUS_CODE).MpbDiNo
                Dim tmpYear As String = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.M_PC_BONUS_CODE).MpbYrNo

                ' Only codes whose MpbDiNo equals TELTANORClass.UserDiNo and whose MpbYrNo equals
                ' TELTANORClass.UserYear are kept. VB compares a string with Nothing as if it were
                ' empty, so blank codes are skipped too.
                If tmpDino = TELTANORClass.UserDiNo _
                    AndAlso tmpYear = TELTANORClass.UserYear _
                    AndAlso tmpCode.Trim <> Nothing Then

                    ' The code is right-padded to six characters before the MpbName, and the
                    ' identical text is passed to AddTo on a match.
                    .Items.Add(tmpCode.ToString.PadRight(6, " "c) & " - " & CType(kvp.Value, TELTANORSystem.Databases.PERPAY.M_PC_BONUS_CODE).MpbName)

                    For index = 0 To 19
                        If arrayEntryValue(index).ToString.Trim = tmpCode.ToString.Trim Then
                            arrayEntryFound(index) = True
                            AddTo(tmpCode.ToString.PadRight(6, " "c) & " - " & CType(kvp.Value, TELTANORSystem.Databases.PERPAY.M_PC_BONUS_CODE).MpbName)
                        End If
                    Next
                End If
            Next

        End With

        Call FillTo()
    End Sub
#End Region
#Region "Benefit Class"
    ''' <summary>
    ''' Lists benefit classes from _BenefitClassDataTable. The caller's codes come from _UCBenClass,
    ''' read by Count as in the other user-control lists.
    ''' </summary>
    Private Sub PopulateBenClass()
        Call HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ' if calling from a usercontrol, then get the count of entries from the user control
                'the usercontrol contains number - name qtextbox entries

                With _UCBenClass
                    For index = 1 To .Count
                        Dim q As String = "qtbCode" + index.ToString
                        If .Controls.ContainsKey(q) Then
                            'added 3/18/2016 to fix multiple opens not allowed
                            arrayEntryValue(index - 1) = CType(.Controls.Item(q), TELTANORTextBox).Text
                        End If
                    Next

                    For intcount As Integer = .Count To 19
                        Dim listboxname As String = "qlstbx" + intcount.ToString
                        If Controls.ContainsKey(listboxname) Then
                            CType(Controls.Item(listboxname), ListBox).Visible = False
                        End If
                    Next
                End With
        End Select

        With qlstBxFrom
            For Each row As DataRow In _BenefitClassDataTable.Rows
                ' The list shows only the Description column.
                .Items.Add(row.Item("Description").ToString)

                For index = 0 To 19
                    ' Matching uses the Value column while AddTo receives the Description, so a
                    ' slot holding a Value selects the line showing that row's description.
                    If arrayEntryValue(index).ToString.Trim = row.Item("Value").ToString.Trim Then
                        arrayEntryFound(index) = True
                        AddTo(row.Item("Description").ToString)
                    End If
                Next
            Next
        End With

        Call FillTo()

    End Sub
#End Region
#Region "PayGroup"
    ''' <summary>
    ''' Lists pay groups taken from the "PPGRPDEF" entry of _SecuritySettings. The caller's ten
    ''' codes come from _UCPayGroup.
    ''' </summary>
    Private Sub PopulatePayGroup()
        Call HidePlanCodes()
        Select Case strCallingForm
            Case "user control"
                With _UCPayGroup
                    arrayEntryValue(0) = CType(.qtbCode1, TELTANORTextBox).Text
                    arrayEntryValue(1) = CType(.qtbCode2, TELTANORTextBox).Text
                    arrayEntryValue(2) = CType(.qtbCode3, TELTANORTextBox).Text
                    arrayEntryValue(3) = CType(.qtbCode4, TELTANORTextBox).Text
                    arrayEntryValue(4) = CType(.qtbCode5, TELTANORTextBox).Text
                    arrayEntryValue(5) = CType(.qtbCode6, TELTANORTextBox).Text
                    arrayEntryValue(6) = CType(.qtbCode7, TELTANORTextBox).Text
                    arrayEntryValue(7) = CType(.qtbCode8, TELTANORTextBox).Text
                    arrayEntryValue(8) = CType(.qtbCode9, TELTANORTextBox).Text
                    arrayEntryValue(9) = CType(.qtbCode10, TELTANORTextBox).Text
                    Call HideListBoxes10()
                End With
        End Select

        With qlstBxFrom
            ' The entry is read each time this method runs rather than being cached in a table.
            Dim arraySave As String = _SecuritySettings.Item("PPGRPDEF")

            For Each q In arraySave
                If q.ToString.Trim <> Nothing Then
                    .Items.Add(q.ToString)
                    For index = 0 To 19
                        If arrayEntryValue(index).ToString.Trim = q.ToString.Trim Then
                            arrayEntryFound(index) = True
                            AddTo(q.ToString)
                        End If
                    Next
                End If
            Next
        End With

        Call FillTo()
    End Sub
#End Region
End Class
