' Validation routines for the report form's parameter screens: each function reads one screen's
' controls and, on the first bad entry, shows a message through DisplayMsg and moves focus to the
' offending control. The result's meaning differs by function. InvalidPayNumbers,
' InvalidBenefitsCol, CheckCVRP20, CheckDE6SUB and CheckDE9PRE return True when input fails, while
' CheckCRD132XD, CheckPYREPTSort and CheckPYREPTField return True when it passes.
' InvalidPayNumbers is the only one that asks the server: it sends a request and pumps messages
' until ProcessPayrolls, raised by _HRSCB, clears _IsSearching and _IsProcessing and leaves its
' verdict in booPayrollInvalid.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.DataAccess

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form






#Region "Payroll Verification"

    ''' <summary>
    ''' Asks the server whether the selected pay numbers are acceptable and blocks until a reply
    ''' arrives; the returned value is whatever ProcessPayrolls last stored in booPayrollInvalid, so
    ''' True means invalid.
    ''' </summary>
    Private Function InvalidPayNumbers() As Boolean

        Dim strCommand As String = ""
        ' Only the prt200 and prt300 screens build a payload; any other selTree sends an empty
        ' command string. For schedule "MO", start "1" and end "12", the payload is getFullYear's
        ' result followed by "MO    " (padded right to 6), "01" and "12".
        Select Case selTree
            Case "prt200", "prt300"
                With PRTSUB
                    strCommand = getFullYear(.qtxtTargetYear.Text) & .qtxtPaySchedule.Text.PadRight(6) & .qtxtStartPayrollNumber.Text.PadLeft(2, "0"c) & .qtxtEndPayrollNumber.Text.PadLeft(2, "0"c)
                End With
        End Select

        ' The task fields are filled before being handed to the proxy, because the
        ' ServerCommandInfo below takes its task from _HRSocketProxy.TaskInfo.
        With _TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        _HRSocketProxy.TaskInfo = _TaskInformation
        ' Caching is turned off and earlier records are cleared before the send, so that only this
        ' request's reply reaches the callback.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()

        ' The flag is raised before the handlers are attached and the command is sent, so a reply
        ' that clears it cannot be overwritten afterwards.
        _IsSearching = True
        ' The handlers are attached only for this request; ProcessPayrolls detaches both on status
        ' 03 or 04, so repeated calls do not stack duplicate handlers.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPayrolls
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutFiles
        _HRSocketProxy.SendCommand(New ServerCommandInfo(_HRSocketProxy.TaskInfo, "12", "10", "00", "N", strCommand))

        ' Application.DoEvents keeps the form responsive and lets the socket callbacks run; the
        ' loop ends only when a handler clears _IsSearching.
        While _IsSearching
            Application.DoEvents()
        End While

        ' This method never sets _IsProcessing, so this loop waits only if that flag was left True
        ' elsewhere; ProcessPayrolls clears it together with _IsSearching.
        While _IsProcessing
            Application.DoEvents()
        End While

        Return booPayrollInvalid

    End Function

    ''' <summary>
    ''' Reply handler for InvalidPayNumbers. Statuses 01 and 02 are ignored, which leaves the caller
    ''' waiting. Status 03 records the pay numbers as valid and status 04 records them as invalid;
    ''' both release the wait loops.
    ''' </summary>
    Protected Friend Sub ProcessPayrolls(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)

        Select Case MH.strStatus
            Case "01"

            Case "02"

            Case "03"
                ' Both handlers are detached before the flags are cleared, so once the waiting
                ' caller resumes, no later reply can change booPayrollInvalid.
                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPayrolls
                RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutFiles

                booPayrollInvalid = False
                _IsProcessing = False
                _IsSearching = False
            Case "04"
                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPayrolls
                RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutFiles

                booPayrollInvalid = True
                ' The server's strInfo text is shown as the reason, before the flags release the
                ' caller.
                DisplayMsg(strInfo)
                _IsProcessing = False
                _IsSearching = False
        End Select

    End Sub
#End Region


    ''' <summary>
    ''' Returns True, after showing a message, if two selected benefit columns share the same text
    ''' or if none of the 24 is selected. SelectedIndex 0 counts as no selection. The array is
    ''' declared with 25 slots so that the controls can be indexed 1 to 24; slot 0 is unused.
    ''' </summary>
    Private Function InvalidBenefitsCol() As Boolean

        Dim booReturnVal = False

        Dim objBenefit(24) As TELTANORComboBox
        With PAY328
            objBenefit(1) = .qcmbBenefit1
            objBenefit(2) = .qcmbBenefit2
            objBenefit(3) = .qcmbBenefit3
            objBenefit(4) = .qcmbBenefit4
            objBenefit(5) = .qcmbBenefit5
            objBenefit(6) = .qcmbBenefit6
            objBenefit(7) = .qcmbBenefit7
            objBenefit(8) = .qcmbBenefit8
            objBenefit(9) = .qcmbBenefit9
            objBenefit(10) = .qcmbBenefit10
            objBenefit(11) = .qcmbBenefit11
            objBenefit(12) = .qcmbBenefit12
            objBenefit(13) = .qcmbBenefit13
            objBenefit(14) = .qcmbBenefit14
            objBenefit(15) = .qcmbBenefit15
            objBenefit(16) = .qcmbBenefit16
            objBenefit(17) = .qcmbBenefit17
            objBenefit(18) = .qcmbBenefit18
            objBenefit(19) = .qcmbBenefit19
            objBenefit(20) = .qcmbBenefit20
            objBenefit(21) = .qcmbBenefit21
            objBenefit(22) = .qcmbBenefit22
            objBenefit(23) = .qcmbBenefit23
            objBenefit(24) = .qcmbBenefit24
        End With

        Dim intColCount As Integer

        Dim intInner As Integer
        Dim booValidBenefitSelected As Boolean = False

        ' Each column from 1 to 23 is compared with every later column, but only when the earlier
        ' column has a selection. If columns 3 and 7 both read "Dental", focus goes to column 7
        ' and the method returns at once. Column 24 has no later partner, so it is checked only
        ' for having a selection.
        For intColCount = 1 To 24
            If intColCount = 24 Then
                If objBenefit(intColCount).SelectedIndex <> 0 Then

                    booValidBenefitSelected = True
                End If
            Else
                For intInner = intColCount + 1 To 24
                    'Only test if this loop is evaluated on a column with valid order selection
                    'and set the boolean to true to indicate at least one column has been selected

                    If objBenefit(intColCount).SelectedIndex <> 0 Then
                        booValidBenefitSelected = True

                        If objBenefit(intColCount).Text = objBenefit(intInner).Text Then

                            DisplayMsg("This column is already used")
                            objBenefit(intInner).Focus()
                            booReturnVal = True

                            Return booReturnVal

                        End If
                    End If
                Next
            End If
        Next

        ' This is reached only when no duplicate was found; if no column had a nonzero index, the
        ' first benefit control gets focus.
        If booValidBenefitSelected = False Then

            DisplayMsg("At least one benefit must be selected")
            objBenefit(1).Focus()

            booReturnVal = True

            Return booReturnVal

        End If

        Return booReturnVal

    End Function

    ''' <summary>
    ''' Returns False when the month is invalid. The check compares strings after zero-padding to
    ''' two characters: "5" becomes "05" and passes, while "0" becomes "00", sorts below "01" and
    ''' fails.
    ''' </summary>
    Private Function CheckCRD132XD() As Boolean
        Dim returnVal As Boolean = True
        With CRD132XD
            If .qtxtMonth.Text.PadLeft(2, "0"c) < "01" Or .qtxtMonth.Text.PadLeft(2, "0"c) > "99" Then
                DisplayMsg("Invalid STRS Reporting Month.  Valid values are '01' - '99'")
                .qtxtMonth.Focus()
                returnVal = False
            End If

        End With
        Return returnVal
    End Function

    ''' <summary>
    ''' Performs no checks and always returns True.
    ''' </summary>
    Private Function CheckPYXRETYM() As Boolean
        Dim returnVal As Boolean = True

        Return returnVal
    End Function

    ''' <summary>
    ''' Returns True at the first failing rule, in the order written, so only one problem is
    ''' reported per call. A DateOnScreen of #12/31/1899# is treated as an empty date.
    ''' </summary>
    Private Function CheckCVRP20() As Boolean
        With CVRP20
            If .txtReportTitle.Text.Trim = "" Then
                DisplayMsg("Report Title is required")
                .txtReportTitle.Focus()
                Return True
            ElseIf .cboDistrict.SelectedValue.ToString.Trim = "" Then
                DisplayMsg("A valid district is required")
                .cboDistrict.Focus()
                Return True
            ElseIf .txtAbsenceReason.Text.Trim = "" Then
                DisplayMsg("Absence Reason is required")
                .txtAbsenceReason.Focus()
                Return True
            ElseIf .dtpDateFrom.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date range is required.")
                .dtpDateFrom.Focus()
                Return True
            ElseIf .dtpDateTo.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date range is required.")
                .dtpDateTo.Focus()
                Return True
            ' Both dates are known to be set here; equal dates pass, and only a To date earlier
            ' than the From date is rejected.
            ElseIf .dtpDateTo.DateOnScreen < .dtpDateFrom.DateOnScreen Then
                DisplayMsg("From Date may not be after the To Date.")
                .dtpDateFrom.Focus()
                Return True
            End If
            Return False
        End With

    End Function

    ''' <summary>
    ''' Returns True at the first failure. A qcmbSelectEmp value of "N" selects by name and requires
    ''' both name bounds in order. For example, From "Smith" and To "Adams" fails because the From
    ''' string sorts higher. A value of "S" selects by SSN and requires at least one of the five SSN
    ''' fields.
    ''' </summary>
    Private Function CheckDE6SUB() As Boolean
        Dim booReturnValue As Boolean = False

        With DE6SUB

            If .qtxtBxRpTitle.Text.Trim = "" Then
                DisplayMsg("Report Title is required")
                .qtxtBxRpTitle.Focus()
                booReturnValue = True
            ElseIf .qtxtCalendarYear.Text.Trim = "" Then
                DisplayMsg("Calendar Year is required")
                .qtxtCalendarYear.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameFrom.Text.Trim = "" Then
                DisplayMsg("Name from is required when Select Employee is 'By Name'")
                .qtxtBoxNameFrom.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameTo.Text.Trim = "" Then
                DisplayMsg("Name to is required when Select Employee is 'By Name'")
                .qtxtBoxNameTo.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameFrom.Text.Trim > .qtxtBoxNameTo.Text.Trim Then
                DisplayMsg("Name from may not be greater than Name to")
                .qtxtBoxNameFrom.Focus()
                booReturnValue = True
            ' This rule fails only when all five SSN fields are blank after trimming.
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "S" And .mskSSN1.Text.Trim = "" And .mskSSN2.Text.Trim = "" And .mskSSN3.Text.Trim = "" And .mskSSN4.Text.Trim = "" And .mskSSN5.Text.Trim = "" Then
                DisplayMsg("At least 1 SSN must be entered when Select Employee is 'By SSN'")
                .mskSSN1.Focus()
                booReturnValue = True
            ElseIf .qtxtFiscalYear.Text.Trim = "" Then
                DisplayMsg("Fiscal Year is required")
                .qtxtFiscalYear.Focus()
                booReturnValue = True
            ' Any work-site value other than "N" makes Control Date mandatory. The date must also
            ' fall within the typed fiscal year, as InCurrentFiscalYear judges it, so the
            ' fiscal-year check above must pass first.
            ElseIf .qcmbWorkSite.SelectedValue.ToString <> "N" Then

                If .qdtpControlDate.DateOnScreen = #12/31/1899# Then
                    DisplayMsg("Control Date is required")
                    .qdtpControlDate.Focus()
                    booReturnValue = True
                    Return booReturnValue
                End If

                If Not InCurrentFiscalYear(.qdtpControlDate.DateOnScreen, .qtxtFiscalYear.Text) Then
                    DisplayMsg("Control Date must be in the entered Fiscal Year")
                    .qdtpControlDate.Focus()
                    booReturnValue = True
                    Return booReturnValue
                End If

            End If

        End With

        Return booReturnValue

    End Function

    ''' <summary>
    ''' Applies the same rules, in the same order, as CheckDE6SUB, but to the DE9PRE controls.
    ''' </summary>
    Private Function CheckDE9PRE() As Boolean
        Dim booReturnValue As Boolean = False

        With DE9PRE

            If .qtxtBxRpTitle.Text.Trim = "" Then
                DisplayMsg("Report Title is required")
                .qtxtBxRpTitle.Focus()
                booReturnValue = True
            ElseIf .qtxtCalendarYear.Text.Trim = "" Then
                DisplayMsg("Calendar Year is required")
                .qtxtCalendarYear.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameFrom.Text.Trim = "" Then
                DisplayMsg("Name from is required when Select Employee is 'By Name'")
                .qtxtBoxNameFrom.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameTo.Text.Trim = "" Then
                DisplayMsg("Name to is required when Select Employee is 'By Name'")
                .qtxtBoxNameTo.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "N" And .qtxtBoxNameFrom.Text.Trim > .qtxtBoxNameTo.Text.Trim Then
                DisplayMsg("Name from may not be greater than Name to")
                .qtxtBoxNameFrom.Focus()
                booReturnValue = True
            ElseIf .qcmbSelectEmp.SelectedValue.ToString = "S" And .mskSSN1.Text.Trim = "" And .mskSSN2.Text.Trim = "" And .mskSSN3.Text.Trim = "" And .mskSSN4.Text.Trim = "" And .mskSSN5.Text.Trim = "" Then
                DisplayMsg("At least 1 SSN must be entered when Select Employee is 'By SSN'")
                .mskSSN1.Focus()
                booReturnValue = True
            ElseIf .qtxtFiscalYear.Text.Trim = "" Then
                DisplayMsg("Fiscal Year is required")
                .qtxtFiscalYear.Focus()
                booReturnValue = True
            ElseIf .qcmbWorkSite.SelectedValue.ToString <> "N" Then

                If .qdtpControlDate.DateOnScreen = #12/31/1899# Then
                    DisplayMsg("Control Date is required")
                    .qdtpControlDate.Focus()
                    booReturnValue = True
                    Return booReturnValue
                End If

                If Not InCurrentFiscalYear(.qdtpControlDate.DateOnScreen, .qtxtFiscalYear.Text) Then
                    DisplayMsg("Control Date must be in the entered Fiscal Year")
                    .qdtpControlDate.Focus()
                    booReturnValue = True
                    Return booReturnValue
                End If

            End If

        End With

        Return booReturnValue

    End Function

    ''' <summary>
    ''' Returns True when the sort code is blank or exactly equals some Mnemonic in
    ''' PYREPT._dtFieldData. The match is case-sensitive here, whereas CheckPYREPTField upper-cases
    ''' the entry first.
    ''' </summary>
    Private Function CheckPYREPTSort(ByVal Sort As String) As Boolean

        If Sort.Trim() = "" Then
            Return True
        Else
            With PYREPT
                Dim intCntr As Integer
                For intCntr = 0 To PYREPT._dtFieldData.Rows.Count - 1
                    If Sort = PYREPT._dtFieldData.Rows(intCntr).Item("Mnemonic").ToString Then
                        Return True
                    End If
                Next
            End With
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns True when the field is blank, in which case the ranges are not examined, or when the
    ''' field and both range bounds are valid. Otherwise it shows a message, switches PYREPT's tab
    ''' control to its second page and focuses the bad control.
    ''' </summary>
    Private Function CheckPYREPTField(ByVal Field As TELTANORTextBox, ByVal RangeFrom As TELTANORTextBox, ByVal RangeTo As TELTANORTextBox) As Boolean

        If Field.Text.Trim() = "" Then
            Return True
        Else
            Dim intCntr As Integer
            Dim booFound As Boolean = False
            With PYREPT
                ' Exit For keeps intCntr on the matching row, and the Length checks below read
                ' their limit from that row.
                For intCntr = 0 To PYREPT._dtFieldData.Rows.Count - 1
                    If Field.Text.ToUpper() = PYREPT._dtFieldData.Rows(intCntr).Item("Mnemonic").ToString Then
                        booFound = True
                        Exit For
                    End If
                Next

                If Not booFound Then
                    DisplayMsg("Invalid Sort value")
                    .tabctrlReports.SelectedIndex = 1
                    Field.Focus()
                    Return False
                ElseIf RangeFrom.Text.Length > CInt(PYREPT._dtFieldData.Rows(intCntr).Item("Length").ToString) Or RangeFrom.Text.Length = 0 Then
                    DisplayMsg("Range From must be entered and may not be greater than " & PYREPT._dtFieldData.Rows(intCntr).Item("Length").ToString & " digits.")
                    .tabctrlReports.SelectedIndex = 1
                    RangeFrom.Focus()
                    Return False
                ElseIf RangeTo.Text.Length > CInt(PYREPT._dtFieldData.Rows(intCntr).Item("Length").ToString) Or RangeTo.Text.Length = 0 Then
                    DisplayMsg("Range To must be entered may not be greater than " & PYREPT._dtFieldData.Rows(intCntr).Item("Length").ToString & " digits.")
                    .tabctrlReports.SelectedIndex = 1
                    RangeTo.Focus()
                    Return False
                ElseIf Not IsNumeric(RangeFrom.Text) Or Not IsNumeric(RangeTo.Text) Then
                    DisplayMsg("Range From and Range To must be numeric.")
                    .tabctrlReports.SelectedIndex = 1
                    RangeFrom.Focus()
                    Return False
                ElseIf CInt(RangeFrom.Text) > CInt(RangeTo.Text) Then
                    DisplayMsg("Range From may not be greater than Range To.")
                    .tabctrlReports.SelectedIndex = 1
                    RangeFrom.Focus()
                    Return False
                Else
                    Return True
                End If
            End With
        End If

    End Function

    ''' <summary>
    ''' Performs no checks and always returns False.
    ''' </summary>
    Private Function CheckPAY021() As Boolean
        Return False
    End Function


End Class
