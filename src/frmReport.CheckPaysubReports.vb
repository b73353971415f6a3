' Validates the option screens of several payroll report requests before a job is submitted, with
' one Check function per screen. Each function runs its tests in a fixed order and stops at the
' first failure. On a failure it shows a message through DisplayMsg, switches that screen's tab
' control to the page holding the bad field, usually focuses that field, and returns True. A
' return of False means every test passed, so callers must treat True as "do not submit". Some
' rules apply only when certain reports are selected on the screen, or depending on whether
' _MySocketProxy.ServerDataType is "QDBI".
Imports System.Data.SqlClient
Imports TELTANORSystem.GUI.Controls.tableEditor
Imports TELTANORSystem.Common.MacroMenu
Imports RalviDor.clsReportLine
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits Form

#Region " Checks "

    ''' <summary>
    ''' Validates the PAYSUB1 screen, whose tab pages are 0 for districts, 1 for year and payroll
    ''' name, 2 for SSN masking and 3 for per-report options. Most combo boxes are tested with
    ''' SelectedIndex &lt; 1, so both no selection (-1) and the first entry (0) count as missing.
    ''' </summary>
    Private Function CheckPaysub1() As Boolean
        ' An empty district grid fails first, before any other field is looked at, so the user is
        ' sent back to page 0.
        If PAYSUB1.qgrdNtDistrict.RowCount = 0 Then
            DisplayMsg("Please select a district")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 0
            PAYSUB1.qcmbBxFrom.Focus()
            Return True
        End If
        ' The year must have at least two characters, be numeric, and convert to a whole number
        ' from 0 to 49. Enumerable.Range(0, 50) yields 0 through 49, so "07" passes as 7, while
        ' "5" fails the length test and "50" fails the range test.
        If PAYSUB1.qtxtBxYr.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSUB1.qtxtBxYr.Focus()
            Return True
        End If
        If Not IsNumeric(PAYSUB1.qtxtBxYr.Text) Then
            DisplayMsg("Invalid year")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSUB1.qtxtBxYr.Focus()
            Return True
        End If
        ' CInt runs only after IsNumeric has passed, so the conversion never sees letters; "-1"
        ' has two characters and is numeric but is rejected here because it is outside 0 to 49.
        If Not Enumerable.Range(0, 50).Contains(CInt(PAYSUB1.qtxtBxYr.Text)) Then
            DisplayMsg("Please enter a FY between 0 and 49.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSUB1.qtxtBxYr.Focus()
            Return True
        End If
        If PAYSUB1.qcmbBxPayName.SelectedIndex < 1 Then
            DisplayMsg("Please select a payroll name")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSUB1.qcmbBxPayName.Focus()
            Return True
        End If
        If PAYSUB1.qcmbBxSsnMask.SelectedIndex < 1 Then
            DisplayMsg("Please select SSN masking")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 2
            PAYSUB1.qcmbBxSsnMask.Focus()
            Return True
        End If
        ' Selecting either PAY510 or PAY512 requires both the PAY510 and the PAY512 sort options.
        ' Or and And evaluate every operand, but with these Boolean and index tests the result
        ' matches OrElse and AndAlso.
        If (PAYSUB1.selectPay510 Or PAYSUB1.selectPay512) And PAYSUB1.qcmbBx510Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY510 sort option")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcmbBx510Sort.Focus()
            Return True
        End If
        If (PAYSUB1.selectPay510 Or PAYSUB1.selectPay512) And PAYSUB1.qcmbBx512Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY512 sort option")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcmbBx512Sort.Focus()
            Return True
        End If
        If PAYSUB1.selectPay250 And PAYSUB1.qcmbBx250Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY250 sort option")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcmbBx250Sort.Focus()
            Return True
        End If
        If PAYSUB1.selectRca500 And PAYSUB1.qcmbBxRCA500Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select RCA500 sort option")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcmbBxRCA500Sort.Focus()
            Return True
        End If
        If PAYSUB1.selectRca500 And PAYSUB1.qcmbBxCom.SelectedIndex < 1 Then
            DisplayMsg("Please select Comments")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcmbBxCom.Focus()
            Return True
        End If
        ' AndAlso means the date comparison runs only when RCA500 is selected and both comment
        ' date pickers exist; if either picker is Nothing the range test is skipped. Equal start
        ' and end dates pass.
        If PAYSUB1.selectRca500 AndAlso PAYSUB1.qdtTmPckrCmtFrom IsNot Nothing _
           AndAlso PAYSUB1.qdtTmPckrCmtTo IsNot Nothing _
           AndAlso PAYSUB1.qdtTmPckrCmtFrom.DateOnScreen > PAYSUB1.qdtTmPckrCmtTo.DateOnScreen Then
            DisplayMsg("End date must be equal to or greater than start date")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrCmtTo.Focus()
            Return True
        End If
        ' For the RCA310 service and arrears pickers, a DateOnScreen of 31 December 1899 is
        ' treated as no date entered, as the "required" messages show.
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrSer310F.DateOnScreen = New Date(1899, 12, 31) Then
            DisplayMsg("Start date is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrSer310F.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrSer310T.DateOnScreen = New Date(1899, 12, 31) Then
            DisplayMsg("End date is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrSer310T.Focus()
            Return True
        End If
        ' The range tests compare Value rather than DateOnScreen and come after both ends have
        ' been confirmed as filled in; a start equal to the end passes.
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrSer310F.Value > PAYSUB1.qdtTmPckrSer310T.Value Then
            DisplayMsg("End date must be equal to or greater than start date")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrSer310T.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrArFrom.DateOnScreen = New Date(1899, 12, 31) Then
            DisplayMsg("Start date is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrArFrom.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrArTo.DateOnScreen = New Date(1899, 12, 31) Then
            DisplayMsg("End date is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrArTo.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qdtTmPckrArFrom.Value > PAYSUB1.qdtTmPckrArTo.Value Then
            DisplayMsg("End date must be equal to or greater than start date")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qdtTmPckrArTo.Focus()
            Return True
        End If
        ' Trim makes a whitespace-only year count as empty. The two month combos are tested with
        ' SelectedIndex < 0, so unlike the combos above, their first entry is a valid choice.
        If PAYSUB1.selectRca310 And PAYSUB1.qtxtYear.Text.Trim = "" Then
            DisplayMsg("Reporting Period Year is required")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qtxtYear.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qcboMonth.SelectedIndex < 0 Then
            DisplayMsg("Reporting Period Month is required")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcboMonth.Focus()
            Return True
        End If
        If PAYSUB1.selectRca310 And PAYSUB1.qcboMonthID.SelectedIndex < 0 Then
            DisplayMsg("Reporting Period Month ID is required")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qcboMonthID.Focus()
            Return True
        End If
        ' RCA320 needs both the service period and arrears text filled in; whitespace alone is
        ' rejected.
        If PAYSUB1.selectRca320 And PAYSUB1.qtxtBxSer320.Text.Trim = "" Then
            DisplayMsg("Service Period is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qtxtBxSer320.Focus()
            Return True
        End If
        If PAYSUB1.selectRca320 And PAYSUB1.qtxtBxArr320.Text.Trim = "" Then
            DisplayMsg("Arrears is required.")
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSUB1.qtxtBxArr320.Focus()
            Return True
        End If
        ' The PAY615 From Vol Ded and To Vol Ded values must be given together or not at all. When
        ' both are present they are compared as strings after being padded on the left with zeros
        ' to four characters, so "7" and "12" become "0007" and "0012" and compare in numeric
        ' order, whereas unpadded "7" would sort after "12".
        If PAYSUB1.selectPay615 Then
            If PAYSUB1.qtxtBxSer615F.Text.Length > 0 Then
                If PAYSUB1.qtxtBxSer615T.Text.Length = 0 Then
                    DisplayMsg("PAY615 To Vol Ded is required when From Vol Ded is entered.")
                    PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                    PAYSUB1.qtxtBxSer615F.Focus()
                    Return True
                ElseIf PAYSUB1.qtxtBxSer615F.Text.PadLeft(4, "0"c) > PAYSUB1.qtxtBxSer615T.Text.PadLeft(4, "0"c) Then
                    DisplayMsg("PAY615 From Vol Ded may not be greater than To Vol Ded.")
                    PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                    PAYSUB1.qtxtBxSer615F.Focus()
                    Return True
                End If
            ElseIf PAYSUB1.qtxtBxSer615T.Text.Length > 0 Then
                DisplayMsg("PAY615 From Vol Ded is required when To Vol Ded is entered.")
                PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                PAYSUB1.qtxtBxSer615F.Focus()
                Return True
            End If
        End If
        ' PAY600 follows the same both-or-neither and ordering rules as PAY615 above.
        If PAYSUB1.selectPay600 Then
            If PAYSUB1.qtxtBxSer600F.Text.Length > 0 Then
                If PAYSUB1.qtxtBxSer600T.Text.Length = 0 Then
                    DisplayMsg("PAY600 To Vol Ded is required when From Vol Ded is entered.")
                    PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                    PAYSUB1.qtxtBxSer600F.Focus()
                    Return True
                ElseIf PAYSUB1.qtxtBxSer600F.Text.PadLeft(4, "0"c) > PAYSUB1.qtxtBxSer600T.Text.PadLeft(4, "0"c) Then
                    DisplayMsg("PAY600 From Vol Ded may not be greater than To Vol Ded.")
                    PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                    PAYSUB1.qtxtBxSer600F.Focus()
                    Return True
                End If
            ElseIf PAYSUB1.qtxtBxSer600T.Text.Length > 0 Then
                DisplayMsg("PAY600 From Vol Ded is required when To Vol Ded is entered.")
                PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
                PAYSUB1.qtxtBxSer600F.Focus()
                Return True
            End If
        End If

        'Check Screen Audit
        If Not PAYSUB1.UcMFScreens1.CheckValues(Not TELTANORDateTimePicker2.IsZeroDate(PAYSUB1.qdtScreenAudit.DateOnScreen)) Then
            PAYSUB1.qtbCntrlPaySub1.SelectedIndex = 3
            If TELTANORDateTimePicker2.IsZeroDate(PAYSUB1.qdtScreenAudit.DateOnScreen) Then
                DisplayMsg("If a Screen ID is entered, Screen Audit Date is required.")
                PAYSUB1.qdtScreenAudit.Focus()
            Else
                DisplayMsg("If the Screen Audit Date is entered, at least one Screen ID must be entered.")
                PAYSUB1.UcMFScreens1.Focus()
            End If
            Return True
        End If

        ' Reaching here means every PAYSUB1 rule passed.
        Return False
    End Function

    ''' <summary>
    ''' Validates the PAY500 screen with a shorter rule set than PAYSUB1. The year is only
    ''' length-checked here and is not tested for being numeric or within 0 to 49.
    ''' </summary>
    Private Function CheckPay500() As Boolean
        If PAY500.qgrdNtDistrict.RowCount = 0 Then
            DisplayMsg("Please select a district")
            PAY500.qtbCntrlPaySub1.SelectedIndex = 0
            PAY500.qcmbBxFrom.Focus()
            Return True
        End If
        If PAY500.qtxtBxYr.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            PAY500.qtbCntrlPaySub1.SelectedIndex = 1
            PAY500.qtxtBxYr.Focus()
            Return True
        End If
        If PAY500.qcmbBxPayName.SelectedIndex < 1 Then
            DisplayMsg("Please select a payroll name")
            PAY500.qtbCntrlPaySub1.SelectedIndex = 1
            PAY500.qcmbBxPayName.Focus()
            Return True
        End If
        If PAY500.qcmbBx500Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY500 sort option")
            PAY500.qtbCntrlPaySub1.SelectedIndex = 3
            PAY500.qcmbBx500Sort.Focus()
            Return True
        End If
        ' SSN masking is required only when the server data type is "QDBI"; for other servers an
        ' unselected mask passes.
        If PAY500.qcmbPAY500SSNMask.SelectedIndex < 1 And _MySocketProxy.ServerDataType = "QDBI" Then
            DisplayMsg("Please select SSN masking")
            PAY500.qtbCntrlPaySub1.SelectedIndex = 3
            PAY500.qcmbPAY500SSNMask.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Validates the PAYSLP screen. It has no district test, and its report list is checked
    ''' separately by CheckPAYSLPRptSelect.
    ''' </summary>
    Private Function CheckPayslp() As Boolean
        If PAYSLP.qtxtBxYr.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            PAYSLP.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSLP.qtxtBxYr.Focus()
            Return True
        End If
        If PAYSLP.qcmbBxPayName.SelectedIndex < 1 Then
            DisplayMsg("Please select a payroll name")
            PAYSLP.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSLP.qcmbBxPayName.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Scans column 0 of the PAYSLP report grid for any cell whose value converts to True. Empty
    ''' cells are skipped, and the loop visits every row rather than stopping at the first hit. An
    ''' empty grid, or one with nothing checked, fails and switches to tab page 2 without focusing a
    ''' control.
    ''' </summary>
    Private Function CheckPAYSLPRptSelect() As Boolean

        ' check to make sure PAYSLP report selected Tuesday, June 10, 2008
        Dim ReportLine As Integer
        Dim ReportSelected As Boolean = False
        For ReportLine = 0 To PAYSLP.qgrdNtLstRpt.RowCount - 1
            If PAYSLP.qgrdNtLstRpt.Item(0, ReportLine).Value IsNot Nothing Then
                If CBool(PAYSLP.qgrdNtLstRpt.Item(0, ReportLine).Value) Then
                    ReportSelected = True
                End If
            End If
        Next
        If Not ReportSelected Then
            DisplayMsg("You must select at least one (1) report")
            PAYSLP.qtbCntrlPaySub1.SelectedIndex = 2
            Return True
        End If
        Return False


    End Function

    ''' <summary>
    ''' Validates the PAYSHC screen with the same district, year length, payroll name, SSN masking
    ''' and PAY510/PAY512/PAY250 sort rules as PAYSUB1. It has no numeric year range, RCA,
    ''' PAY600/PAY615 or Screen Audit checks.
    ''' </summary>
    Private Function CheckPayshc() As Boolean
        If PAYSHC.qgrdNtDistrict.RowCount = 0 Then
            DisplayMsg("Please select a district")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 0
            PAYSHC.qcmbBxFrom.Focus()
            Return True
        End If
        If PAYSHC.qtxtBxYr.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSHC.qtxtBxYr.Focus()
            Return True
        End If
        If PAYSHC.qcmbBxPayName.SelectedIndex < 1 Then
            DisplayMsg("Please select a payroll name")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 1
            PAYSHC.qcmbBxPayName.Focus()
            Return True
        End If
        If PAYSHC.qcmbBxSsnMask.SelectedIndex < 1 Then
            DisplayMsg("Please select SSN masking")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 2
            PAYSHC.qcmbBxSsnMask.Focus()
            Return True
        End If

        If (PAYSHC.selectPay510 Or PAYSHC.selectPay512) And PAYSHC.qcmbBx510Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY510 sort option")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSHC.qcmbBx510Sort.Focus()
            Return True
        End If
        If (PAYSHC.selectPay510 Or PAYSHC.selectPay512) And PAYSHC.qcmbBx512Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY512 sort option")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSHC.qcmbBx512Sort.Focus()
            Return True
        End If
        If PAYSHC.selectPay250 And PAYSHC.qcmbBx250Sort.SelectedIndex < 1 Then
            DisplayMsg("Please select PAY250 sort option")
            PAYSHC.qtbCntrlPaySub1.SelectedIndex = 3
            PAYSHC.qcmbBx250Sort.Focus()
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    ''' Validates the PYRREQ screen, which uses the qtbCntrlReprint tab control: page 0 holds the
    ''' payroll list, district, year and ID, and page 1 holds the per-report options. Unlike the
    ''' other checks, it first clears the shown message, so an old message does not remain when
    ''' every rule passes.
    ''' </summary>
    Private Function CheckPyrreq() As Boolean
        Dim mobjException As Exception

        'if the payroll file is not loaded, u cant do anything

        DisplayMsg("")

        ' Focus returns whether the grid accepted focus. Only then is focus moved to the ID box
        ' and back, so the grid loses and regains focus before its contents are read below.
        If PYRREQ.qgrdNtPayrollList.Focus Then
            PYRREQ.qtxtBxId.Focus()
            PYRREQ.qgrdNtPayrollList.Focus()
        End If

        ' CType throws if the DataSource holds something other than a DataTable. That exception is
        ' caught and kept in mobjException, and validation goes on with the remaining rules. A
        ' DataSource of Nothing, or a table with no rows, stops here with the "file must be
        ' loaded" message.
        Try
            Dim dt As DataTable
            dt = CType(PYRREQ.qgrdNtPayrollList.DataSource, DataTable)
            If dt Is Nothing Then
                DisplayMsg("A file must be loaded before the job can be submitted.")
                PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                PYRREQ.qtxtBxId.Focus()
                Return True
            ElseIf dt.Rows.Count = 0 Then
                DisplayMsg("A file must be loaded before the job can be submitted.")
                PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                PYRREQ.qtxtBxId.Focus()
                Return True
            End If
        Catch exp As Exception
            mobjException = exp
        End Try

        ' When the district combo reads "All Districts", each checked row (column 0 True) must
        ' also show "All Districts" in column 1. The combo text is trimmed before the comparison,
        ' so surrounding spaces do not matter.
        If PYRREQ.qcmbBxDis.Text.Trim = "All Districts" Then
            With PYRREQ.qgrdNtPayrollList
                Dim Row As Integer = 0
                While Row < .RowCount
                    If .Item(0, Row).Value IsNot Nothing Then
                        If CBool(.Item(0, Row).Value) Then
                            If .Item(1, Row).Value.ToString <> "All Districts" Then
                                DisplayMsg("When District is All Districts, all selected reports must also be for All Districts.")
                                PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                                PYRREQ.qcmbBxDis.Focus()
                                Return True
                            End If
                        End If
                    End If
                    Row += 1
                End While
            End With
        End If
        If PYRREQ.qtxtBxYear.Text.Length < 2 Then
            DisplayMsg("Invalid year")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 0
            PYRREQ.qtxtBxYear.Focus()
            Return True
        End If
        ' Only index 0 is rejected here, so a district combo with no selection (-1) passes this
        ' test.
        If PYRREQ.qcmbBxDis.SelectedIndex = 0 Then
            DisplayMsg("Select a district")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 0
            PYRREQ.qcmbBxDis.Focus()
            Return True
        End If
        ' A six-character ID is required unless the server data type is "QDBI", in which case any
        ' length passes this test.
        If PYRREQ.qtxtBxId.Text.Length <> 6 And _MySocketProxy.ServerDataType <> "QDBI" Then
            DisplayMsg("Invalid ID")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 0
            PYRREQ.qtxtBxId.Focus()
            Return True
        End If

        ' Summary Only is a pair of radio buttons, and having neither one checked fails. No
        ' control is focused for the radio button or benefit errors.
        If PYRREQ.selectPay270 And (Not PYRREQ.qrdBttnSumY.Checked) And (Not PYRREQ.qrdBttnSumN.Checked) Then
            DisplayMsg("Select Summary Only")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            Return True
        End If

        ' The PAY280 and PAY282 detail level combos, like the sort combo further down, reject only
        ' index 0.
        If PYRREQ.selectPay280 And PYRREQ.qcmbBx280.SelectedIndex = 0 Then
            DisplayMsg("Select Report Detail Level")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            PYRREQ.qcmbBx280.Focus()
            Return True
        End If

        If PYRREQ.selectPay282 And PYRREQ.qcmbBx282.SelectedIndex = 0 Then
            DisplayMsg("Select Report Detail Level")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            PYRREQ.qcmbBx282.Focus()
            Return True
        End If

        If PYRREQ.selectPay320 And (Not PYRREQ.qrdBttn320Y.Checked) And (Not PYRREQ.qrdBttn320N.Checked) Then
            DisplayMsg("Select Include Payroll Transfers")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            Return True
        End If

        ' A False result from CheckBenefit, given the PAY320 group box and the control name prefix
        ' "qcmbBx320_", is reported as a benefit already used for another column. PAY322 below
        ' uses its own group box and prefix.
        If PYRREQ.selectPay320 And Not CheckBenefit(PYRREQ.qgrpBxPay320, "qcmbBx320_") Then
            DisplayMsg("You have already specified another benefit for this column")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            Return True
        End If

        If PYRREQ.selectPay322 And (Not PYRREQ.qrdBttn322Y.Checked) And (Not PYRREQ.qrdBttn322N.Checked) Then
            DisplayMsg("Select Include Payroll Transfers")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            Return True
        End If

        If PYRREQ.selectPay322 And Not CheckBenefit(PYRREQ.qgrpBxPay322, "qcmbBx322_") Then
            DisplayMsg("You have already specified another benefit for this column")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            Return True
        End If

        If PYRREQ.qcmbBxSort.SelectedIndex = 0 And PYRREQ.selectPay510 Then
            DisplayMsg("Select a Sort Option")
            PYRREQ.qtbCntrlReprint.SelectedIndex = 1
            PYRREQ.qcmbBxSort.Focus()
            Return True
        End If

        ' Unlike PAYSUB1, PYRREQ checks only the order of the PAY615 bounds. An empty bound pads
        ' to "0000", so an empty From with any To passes. A filled From with an empty To fails,
        ' unless From is all zeros, such as "0", which pads to "0000".
        If PYRREQ.selectPay615 Then
            If PYRREQ.qtxtBxSer615F.Text.PadLeft(4, "0"c) > PYRREQ.qtxtBxSer615T.Text.PadLeft(4, "0"c) Then
                DisplayMsg("PAY615 From Vol Ded may not be greater than To Vol Ded.")
                PYRREQ.qtbCntrlReprint.SelectedIndex = 1
                PYRREQ.qtxtBxSer615F.Focus()
                Return True
            End If
        End If

        ' Interpret as Date requires the ID to hold a date. For servers other than QDBI, the ID
        ' must parse with StringToDate to a date that is not zero; a zero date and a thrown
        ' exception both fail.
        If PYRREQ.qchkInterpretDate.Checked Then
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                Try
                    If isZeroDate(StringToDate(PYRREQ.qtxtBxId.Text)) Then
                        DisplayMsg("ID must be a date when Interpret as Date is checked.")
                        PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                        PYRREQ.qtxtBxId.Focus()
                        Return True
                    End If
                Catch ex As Exception
                    DisplayMsg("ID must be a date when Interpret as Date is checked.")
                    PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                    PYRREQ.qtxtBxId.Focus()
                    Return True
                End Try
            Else
                ' QDBI checks
                Try
                    ' For QDBI, three parsers are tried in turn: StringToDate, then
                    ' getDateFromCCYYMMDDString, then getDateFromMMDDCCYYString. The first one
                    ' that gives a date other than zero returns False at once, and a parser that
                    ' throws is skipped. The error is shown only when all three fail. Returning
                    ' early is possible because this is the last rule.
                    If Not isZeroDate(StringToDate(PYRREQ.qtxtBxId.Text)) Then
                        Return False
                    End If
                Catch ex_csd As Exception
                End Try
                Try
                    If Not isZeroDate(getDateFromCCYYMMDDString(PYRREQ.qtxtBxId.Text)) Then
                        Return False
                    End If
                Catch ex_mdy As Exception
                End Try
                Try
                    If Not isZeroDate(getDateFromMMDDCCYYString(PYRREQ.qtxtBxId.Text)) Then
                        Return False
                    End If
                Catch ex_ymd As Exception
                End Try
                DisplayMsg("ID must be a date when Interpret as Date is checked.")
                PYRREQ.qtbCntrlReprint.SelectedIndex = 0
                PYRREQ.qtxtBxId.Focus()
                Return True
            End If
        End If

        ' Every PYRREQ rule passed, including the date test when Interpret as Date is checked on a
        ' server other than QDBI.
        Return False
    End Function

#End Region

#Region " New Declarations "

#End Region

End Class
