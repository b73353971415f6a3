' Prepares the master-file selection dialog for two kinds of codes: pay lines or selections, and
' salary schedules. Each routine copies the codes already typed on the calling screen into
' arrayEntryValue, chosen by strCallingForm and, for pay lines, by strMFType. It then lists every
' available code in qlstBxFrom. Each code that matches an entered value is flagged in
' arrayEntryFound and passed to AddTo, and FillTo runs once at the end. The entered values must be
' captured before the matching loop runs, because the loop only compares against whatever
' arrayEntryValue holds at that moment.
Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the available list from dtPAY800Selections and pre-selects the codes already entered
    ''' on the PAY800 or PAY802 report. Those are nine per pay line or six for selections.
    ''' </summary>
    Private Sub PopulatePayLine()
        Dim iCounter As Int32
        Dim inti As Int32
        Dim tab As String

        ' HidePlanCodes runs first for every caller, before the caller-specific HideListBoxes call
        ' made in the branches below.
        HidePlanCodes()

        'We know what form and what method was called.
        Select Case strCallingForm
            ' The pay800 and pay802 branches are identical except for the form they read from. Any
            ' other strCallingForm copies nothing, so arrayEntryValue keeps whatever it held
            ' before this call.
            Case "pay800"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PAY800
                    ' strMFType picks which row of report textboxes to read. An unrecognised type
                    ' copies nothing and calls no HideListBoxes routine.
                    Select Case strMFType
                        Case "pay line 1"
                            'Remember, this is a sub-type.
                            arrayEntryValue(0) = .qtxtFirstline1.Text
                            arrayEntryValue(1) = .qtxtFirstline2.Text
                            arrayEntryValue(2) = .qtxtFirstline3.Text
                            arrayEntryValue(3) = .qtxtFirstline4.Text
                            arrayEntryValue(4) = .qtxtFirstline5.Text
                            arrayEntryValue(5) = .qtxtFirstline6.Text
                            arrayEntryValue(6) = .qtxtFirstline7.Text
                            arrayEntryValue(7) = .qtxtFirstline8.Text
                            arrayEntryValue(8) = .qtxtFirstline9.Text
                            Call HideListBoxes9()

                        Case "pay line 2"
                            arrayEntryValue(0) = .qtxtSecondLine1.Text
                            arrayEntryValue(1) = .qtxtSecondLine2.Text
                            arrayEntryValue(2) = .qtxtSecondLine3.Text
                            arrayEntryValue(3) = .qtxtSecondLine4.Text
                            arrayEntryValue(4) = .qtxtSecondLine5.Text
                            arrayEntryValue(5) = .qtxtSecondLine6.Text
                            arrayEntryValue(6) = .qtxtSecondLine7.Text
                            arrayEntryValue(7) = .qtxtSecondLine8.Text
                            arrayEntryValue(8) = .qtxtSecondLine9.Text
                            Call HideListBoxes9()

                        Case "pay line 3"
                            arrayEntryValue(0) = .qtxtThirdLine1.Text
                            arrayEntryValue(1) = .qtxtThirdLine2.Text
                            arrayEntryValue(2) = .qtxtThirdLine3.Text
                            arrayEntryValue(3) = .qtxtThirdLine4.Text
                            arrayEntryValue(4) = .qtxtThirdLine5.Text
                            arrayEntryValue(5) = .qtxtThirdLine6.Text
                            arrayEntryValue(6) = .qtxtThirdLine7.Text
                            arrayEntryValue(7) = .qtxtThirdLine8.Text
                            arrayEntryValue(8) = .qtxtThirdLine9.Text
                            Call HideListBoxes9()

                        ' Selections has only six textboxes, so only slots 0 to 5 are written
                        ' here. Slots 6 and up are left as they were.
                        Case "selections"
                            arrayEntryValue(0) = .qtxtSelection1.Text
                            arrayEntryValue(1) = .qtxtSelection2.Text
                            arrayEntryValue(2) = .qtxtSelection3.Text
                            arrayEntryValue(3) = .qtxtSelection4.Text
                            arrayEntryValue(4) = .qtxtSelection5.Text
                            arrayEntryValue(5) = .qtxtSelection6.Text
                            Call HideListBoxes6()
                    End Select
                End With
            ' Mirrors the pay800 branch field for field. A change to one branch's field mapping
            ' likely needs the same change in the other.
            Case "pay802"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PAY802
                    Select Case strMFType
                        Case "pay line 1"
                            'Remember, this is a sub-type.
                            arrayEntryValue(0) = .qtxtFirstline1.Text
                            arrayEntryValue(1) = .qtxtFirstline2.Text
                            arrayEntryValue(2) = .qtxtFirstline3.Text
                            arrayEntryValue(3) = .qtxtFirstline4.Text
                            arrayEntryValue(4) = .qtxtFirstline5.Text
                            arrayEntryValue(5) = .qtxtFirstline6.Text
                            arrayEntryValue(6) = .qtxtFirstline7.Text
                            arrayEntryValue(7) = .qtxtFirstline8.Text
                            arrayEntryValue(8) = .qtxtFirstline9.Text
                            Call HideListBoxes9()

                        Case "pay line 2"
                            arrayEntryValue(0) = .qtxtSecondLine1.Text
                            arrayEntryValue(1) = .qtxtSecondLine2.Text
                            arrayEntryValue(2) = .qtxtSecondLine3.Text
                            arrayEntryValue(3) = .qtxtSecondLine4.Text
                            arrayEntryValue(4) = .qtxtSecondLine5.Text
                            arrayEntryValue(5) = .qtxtSecondLine6.Text
                            arrayEntryValue(6) = .qtxtSecondLine7.Text
                            arrayEntryValue(7) = .qtxtSecondLine8.Text
                            arrayEntryValue(8) = .qtxtSecondLine9.Text
                            Call HideListBoxes9()

                        Case "pay line 3"
                            arrayEntryValue(0) = .qtxtThirdLine1.Text
                            arrayEntryValue(1) = .qtxtThirdLine2.Text
                            arrayEntryValue(2) = .qtxtThirdLine3.Text
                            arrayEntryValue(3) = .qtxtThirdLine4.Text
                            arrayEntryValue(4) = .qtxtThirdLine5.Text
                            arrayEntryValue(5) = .qtxtThirdLine6.Text
                            arrayEntryValue(6) = .qtxtThirdLine7.Text
                            arrayEntryValue(7) = .qtxtThirdLine8.Text
                            arrayEntryValue(8) = .qtxtThirdLine9.Text
                            Call HideListBoxes9()

                        Case "selections"
                            arrayEntryValue(0) = .qtxtSelection1.Text
                            arrayEntryValue(1) = .qtxtSelection2.Text
                            arrayEntryValue(2) = .qtxtSelection3.Text
                            arrayEntryValue(3) = .qtxtSelection4.Text
                            arrayEntryValue(4) = .qtxtSelection5.Text
                            arrayEntryValue(5) = .qtxtSelection6.Text
                            Call HideListBoxes6()
                    End Select
                End With
        End Select

        ' Both pay800 and pay802 draw their available codes from the same dtPAY800Selections
        ' table, so the caller only changes which entries are pre-selected.
        With qlstBxFrom
            For iCounter = 0 To dtPAY800Selections.Rows.Count - 1
                Dim strID As String = dtPAY800Selections.Rows(iCounter)("Value").ToString()
                ' Each item is "Value - Desc", with Value padded to two characters and Desc to
                ' thirty. For example, Value "3" and Desc "Regular" give "3  - Regular" followed
                ' by spaces. PadRight only pads, so longer values are not cut.
                .Items.Add(strID.ToString.PadRight(2, CChar(" ")) & " - " & _
                    dtPAY800Selections.Rows(iCounter)("Desc").ToString.PadRight(30, CChar(" ")))
                ' All twenty slots are checked whatever the caller filled in. arrayEntryValue and
                ' arrayEntryFound therefore need at least twenty elements, each holding a value so
                ' that ToString can be called on it.
                For inti = 0 To 19
                    ' Both sides are trimmed, so an entry typed as " 3 " still matches the code
                    ' "3". If the same code was typed in two boxes, it matches twice and AddTo
                    ' receives the same text twice.
                    If arrayEntryValue(inti).ToString.Trim = strID.ToString.Trim Then
                        arrayEntryFound(inti) = True
                        ' The text sent to AddTo is built the same way as the item added to
                        ' qlstBxFrom, so the pre-selected entry reads exactly like its counterpart
                        ' in the available list.
                        tab = strID.ToString.PadRight(2, CChar(" ")) & " - " & _
                              dtPAY800Selections.Rows(iCounter)("Desc").ToString.PadRight(30, CChar(" "))

                        Call AddTo(tab)
                    End If
                Next
            Next
        End With

        ' FillTo is called only after every row and slot has been compared, so it runs once with
        ' all matches already passed to AddTo.
        Call FillTo()

    End Sub

    ''' <summary>
    ''' Same flow as PopulatePayLine, but for salary schedule codes. Callers supply ten codes, or
    ''' fifteen for prt300. The available codes come from _SalaryScheduleDataTable rather than
    ''' dtPAY800Selections.
    ''' </summary>
    Private Sub PopulateSalarySchedule()
        Dim inti As Int32
        Dim tab As String

        HidePlanCodes()

        'We know what form and what method was called.
        Select Case strCallingForm
            ' The embedded salary schedule control is read through _UCSalarySchedule, not through
            ' frmReport like the report callers.
            Case "user control"
                With _UCSalarySchedule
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
                    Call HideListBoxes10()
                End With
            ' The prt300 key reads from frmReport.PRTSUB, and it is the only caller with fifteen
            ' schedule boxes. Slots 0 to 14 are written, and HideListBoxes15 matches that count.
            Case "prt300"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PRTSUB
                    arrayEntryValue(0) = .qtxtSalSched1.Text
                    arrayEntryValue(1) = .qtxtSalSched2.Text
                    arrayEntryValue(2) = .qtxtSalSched3.Text
                    arrayEntryValue(3) = .qtxtSalSched4.Text
                    arrayEntryValue(4) = .qtxtSalSched5.Text
                    arrayEntryValue(5) = .qtxtSalSched6.Text
                    arrayEntryValue(6) = .qtxtSalSched7.Text
                    arrayEntryValue(7) = .qtxtSalSched8.Text
                    arrayEntryValue(8) = .qtxtSalSched9.Text
                    arrayEntryValue(9) = .qtxtSalSched10.Text
                    arrayEntryValue(10) = .qtxtSalSched11.Text
                    arrayEntryValue(11) = .qtxtSalSched12.Text
                    arrayEntryValue(12) = .qtxtSalSched13.Text
                    arrayEntryValue(13) = .qtxtSalSched14.Text
                    arrayEntryValue(14) = .qtxtSalSched15.Text
                    Call HideListBoxes15()
                End With

            ' pps810, paf300, paf305 and pcn300 all read ten boxes named qtxtSalSched1 to
            ' qtxtSalSched10. They differ only in the report form used.
            Case "pps810"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PPS810
                    arrayEntryValue(0) = .qtxtSalSched1.Text
                    arrayEntryValue(1) = .qtxtSalSched2.Text
                    arrayEntryValue(2) = .qtxtSalSched3.Text
                    arrayEntryValue(3) = .qtxtSalSched4.Text
                    arrayEntryValue(4) = .qtxtSalSched5.Text
                    arrayEntryValue(5) = .qtxtSalSched6.Text
                    arrayEntryValue(6) = .qtxtSalSched7.Text
                    arrayEntryValue(7) = .qtxtSalSched8.Text
                    arrayEntryValue(8) = .qtxtSalSched9.Text
                    arrayEntryValue(9) = .qtxtSalSched10.Text
                    Call HideListBoxes10()
                End With
            Case "paf300"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PAF300
                    arrayEntryValue(0) = .qtxtSalSched1.Text
                    arrayEntryValue(1) = .qtxtSalSched2.Text
                    arrayEntryValue(2) = .qtxtSalSched3.Text
                    arrayEntryValue(3) = .qtxtSalSched4.Text
                    arrayEntryValue(4) = .qtxtSalSched5.Text
                    arrayEntryValue(5) = .qtxtSalSched6.Text
                    arrayEntryValue(6) = .qtxtSalSched7.Text
                    arrayEntryValue(7) = .qtxtSalSched8.Text
                    arrayEntryValue(8) = .qtxtSalSched9.Text
                    arrayEntryValue(9) = .qtxtSalSched10.Text
                    Call HideListBoxes10()
                End With
            Case "paf305"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PAF305
                    arrayEntryValue(0) = .qtxtSalSched1.Text
                    arrayEntryValue(1) = .qtxtSalSched2.Text
                    arrayEntryValue(2) = .qtxtSalSched3.Text
                    arrayEntryValue(3) = .qtxtSalSched4.Text
                    arrayEntryValue(4) = .qtxtSalSched5.Text
                    arrayEntryValue(5) = .qtxtSalSched6.Text
                    arrayEntryValue(6) = .qtxtSalSched7.Text
                    arrayEntryValue(7) = .qtxtSalSched8.Text
                    arrayEntryValue(8) = .qtxtSalSched9.Text
                    arrayEntryValue(9) = .qtxtSalSched10.Text
                    Call HideListBoxes10()
                End With

            Case "pcn300"
                'Here we can set the callingform to the specific form 
                'adjust based on what kind of calling form it is instead 
                'of having to re-type into the textboxes.
                With frmReport.PCN300
                    arrayEntryValue(0) = .qtxtSalSched1.Text
                    arrayEntryValue(1) = .qtxtSalSched2.Text
                    arrayEntryValue(2) = .qtxtSalSched3.Text
                    arrayEntryValue(3) = .qtxtSalSched4.Text
                    arrayEntryValue(4) = .qtxtSalSched5.Text
                    arrayEntryValue(5) = .qtxtSalSched6.Text
                    arrayEntryValue(6) = .qtxtSalSched7.Text
                    arrayEntryValue(7) = .qtxtSalSched8.Text
                    arrayEntryValue(8) = .qtxtSalSched9.Text
                    arrayEntryValue(9) = .qtxtSalSched10.Text
                    Call HideListBoxes10()
                End With

        End Select

        ' A table with no columns is taken to mean it has not been loaded yet.
        ' GetSalaryScheduleRecords is then called with _MySocketProxy before the loop reads KeyCol
        ' and Description, so the fetch happens on first use and later calls reuse the loaded
        ' table.
        If _SalaryScheduleDataTable.Columns.Count = 0 Then GetSalaryScheduleRecords(_MySocketProxy)
        With qlstBxFrom
            For Each dr As DataRow In _SalaryScheduleDataTable.Rows
                ' Description is padded to only two characters here, unlike thirty in
                ' PopulatePayLine, so descriptions are not aligned. For example, KeyCol "A" and
                ' Description "Base" give "A  - Base".
                .Items.Add(dr("KeyCol").ToString.PadRight(2, CChar(" ")) & " - " & dr("Description").ToString.PadRight(2, CChar(" ")))
                ' Twenty slots are checked, as in PopulatePayLine. Only slots the caller's branch
                ' wrote reflect the current screen.
                For inti = 0 To 19
                    If arrayEntryValue(inti).ToString.Trim = dr("KeyCol").ToString.Trim Then
                        arrayEntryFound(inti) = True
                        ' Rebuilt with the same format as the item added above, so the entry
                        ' passed to AddTo matches its listed counterpart.
                        tab = dr("KeyCol").ToString.PadRight(2, CChar(" ")) & " - " & dr("Description").ToString.PadRight(2, CChar(" "))
                        Call AddTo(tab)
                    End If
                Next
            Next
        End With

        ' FillTo runs once, after every schedule row has been listed and matched.
        Call FillTo()

    End Sub

End Class
