' Validates the parameters entered on the report option panels of frmReport before a report or
' data load runs. Each Check function reads one panel and stops at the first rule that fails. It
' then shows a message through DisplayMsg and usually moves focus to the offending control. The
' return convention differs: most functions return True when an error was found, while CheckBMGAFI
' and its three helpers return True when the input is acceptable. CheckJH0900 and CheckBm0220 also
' pass _MySocketProxy to lookups, and CheckJH0900 reads the shared _DiFY and _PositionsFound
' members right after its lookups.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private fields typed as the ucPAYGCCSC, ucPAYGCC and ucBMGAMFidelity panels; the checks in
    ''' this file reach those panels through the PAYGCCSC, PAYGCC and BMGAFI members.
    ''' </summary>
    Private _PAYGCCSC As ucPAYGCCSC
    Private _PAYGCC As ucPAYGCC
    Private _BMGAFI As ucBMGAMFidelity

    ''' <summary>
    ''' Returns True on the first error and False when both ranges are valid. Only ordering is
    ''' checked, so a blank date is not rejected here. Equal From and To dates pass, because only a
    ''' strictly earlier To date fails.
    ''' </summary>
    Private Function CheckJH0200() As Boolean
        CheckJH0200 = False

        With JH0200
            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                CheckJH0200 = True
                Exit Function
            End If

            ' This second range, for change dates, is only reached when the first range is valid,
            ' so a call shows at most one message.
            If .qdateChangeTo.DateOnScreen < .qdateChangeFrom.DateOnScreen Then
                .qdateChangeTo.Focus()
                DisplayMsg("From date must preceed To date.")
                CheckJH0200 = True
                Exit Function
            End If

        End With
    End Function

    ''' <summary>
    ''' Returns True when the load must not proceed, either because a rule failed or because the
    ''' user pressed Cancel on a confirmation prompt. False means every enabled rule passed and the
    ''' user confirmed the load.
    ''' </summary>
    Private Function CheckJH0900() As Boolean
        CheckJH0900 = False
        ' Per-user switch string: the characters at zero-based positions 2, 3 and 4 enable the
        ' SSN, Pay Group and Control Group requirements. It must be at least five characters long,
        ' or the Substring calls below throw.
        Dim strJH0900Sub As String = _SecuritySettings("JH0900ST").ToString

        With JH0900
            If .qtxtFiscalYear.Text.Trim = "" Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Load Data from is required.")
                CheckJH0900 = True
                Exit Function
            End If

            ' Both sides are normalised by getFullYear before comparing, and a fiscal year later
            ' than UserYear is rejected before any server lookup is made.
            If getFullYear(.qtxtFiscalYear.Text) > getFullYear(UserYear) Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Job History records may not be created for future years.  Your current year is " & UserYear)
                CheckJH0900 = True
                Exit Function
            End If

            ' Current-year branch: GetDiYear must run before _DiFY is read. A non-Nothing MdyYear
            ' is taken as an earlier load, and the prompt shows who ran it and when. Pressing
            ' Cancel returns True.
            If getFullYear(.qtxtFiscalYear.Text) = getFullYear(UserYear) Then
                GetDiYear(_MySocketProxy, UserDiNo.PadLeft(3, "0"c), .qtxtFiscalYear.Text)
                If Not _DiFY.MdyYear Is Nothing Then
                    If MsgBox("Records were already loaded for Year: " & .qtxtFiscalYear.Text & ". They were loaded by: " &
                    _DiFY.MdyAuditId & " on " & _DiFY.MdyAuditDate & " at " & HPTimetoStr(_DiFY.MdyAuditTime, True) & ". Hit Ok to proceed with your data load.",
                    vbOKCancel) = vbCancel Then
                        CheckJH0900 = True
                        Exit Function
                    End If
                Else
                    ' When there was no earlier load, GetPositions runs and _PositionsFound is
                    ' tested next, so this order matters. With no positions there is nothing to
                    ' load, and the check fails without offering a choice.
                    GetPositions(_MySocketProxy, UserDiNo.PadLeft(3, "0"c), .qtxtFiscalYear.Text)

                    If Not _PositionsFound Then
                        MsgBox("No Position records were found for district: " & UserDiNo & " and Year: " & .qtxtFiscalYear.Text & ". No data to load.")
                        CheckJH0900 = True
                        Exit Function
                    Else
                        If MsgBox("Data exists to be loaded for this year. Hit Ok to proceed with your data load.", vbOKCancel) = vbCancel Then
                            CheckJH0900 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' Past years take the same path as the current year. If getFullYear yields 2023 for
            ' the entry and 2024 for UserYear, only this block runs. With 2024 against 2024, only
            ' the block above runs, because this test is strictly less than.
            If getFullYear(.qtxtFiscalYear.Text) < getFullYear(UserYear) Then
                GetDiYear(_MySocketProxy, UserDiNo.PadLeft(3, "0"c), .qtxtFiscalYear.Text)
                If Not _DiFY.MdyYear Is Nothing Then
                    If MsgBox("Records were already loaded for Year: " & .qtxtFiscalYear.Text & ". They were loaded by: " &
                    _DiFY.MdyAuditId & " on " & _DiFY.MdyAuditDate & " at " & HPTimetoStr(_DiFY.MdyAuditTime, True) & ". Hit Ok to proceed with your data load.",
                    vbOKCancel) = vbCancel Then
                        CheckJH0900 = True
                        Exit Function
                    End If
                Else
                    GetPositions(_MySocketProxy, UserDiNo.PadLeft(3, "0"c), .qtxtFiscalYear.Text)

                    If Not _PositionsFound Then
                        MsgBox("No Position records were found for district: " & UserDiNo & " and Year: " & .qtxtFiscalYear.Text & ". No data to load.")
                        CheckJH0900 = True
                        Exit Function
                    Else
                        If MsgBox("Data exists to be loaded for this year. Hit Ok to proceed with your data load.", vbOKCancel) = vbCancel Then
                            CheckJH0900 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' This flag is shared by all three selection checks. It is reset before the Pay Group
            ' and Control Group scans, so a hit in an earlier scan cannot satisfy a later one.
            Dim booFound As Boolean = False

            If strJH0900Sub.Substring(2, 1) = "Y" Then
                ' Scans qtxtSSN1 through qtxtSSN20 by name and stops at the first non-blank box.
                ' All twenty must be direct children of JH0900 and must be MaskedTextBox controls,
                ' or the lookup and CType fail.
                For intcount As Integer = 1 To 20
                    Dim strName As String = "qtxtSSN" & intcount.ToString
                    If CType(.Controls(strName), MaskedTextBox).Text.Trim <> "" Then
                        booFound = True
                        Exit For
                    End If
                Next intcount

                If Not booFound Then
                    .qtxtSSN1.Focus()
                    DisplayMsg("At least one SSN must be entered.")
                    CheckJH0900 = True
                    Exit Function
                End If
            End If

            ' The array is declared with 11 slots but is replaced by the one GetValues returns.
            ' Only indexes 0 to 9 are scanned, so GetValues must return at least ten entries.
            Dim sArray(10) As String
            If strJH0900Sub.Substring(3, 1) = "Y" Then
                booFound = False
                sArray = .UcMFPayGroup1.GetValues(True)
                For intCount As Integer = 0 To 9
                    If sArray(intCount).Trim <> "" Then
                        booFound = True
                        Exit For
                    End If
                Next intCount

                If Not booFound Then
                    .UcMFPayGroup1.qtbCode1.Focus()
                    DisplayMsg("At least one Pay Group must be entered.")
                    CheckJH0900 = True
                    Exit Function
                End If
            End If
            ' The same test for Control Group codes, enabled by the fifth character of the switch
            ' string.
            If strJH0900Sub.Substring(4, 1) = "Y" Then
                booFound = False
                sArray = .UcMFControlGroup1.GetValues(True)
                For intCount As Integer = 0 To 9
                    If sArray(intCount).Trim <> "" Then
                        booFound = True
                        Exit For
                    End If
                Next intCount

                If Not booFound Then
                    .UcMFControlGroup1.qtbCode1.Focus()
                    DisplayMsg("At least one Control Group must be entered.")
                    CheckJH0900 = True
                    Exit Function
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Returns True on the first error. Rules run in order: both dates set, To not before From,
    ''' fiscal year present with a usable length, control date set and inside that fiscal year, then
    ''' benefit class ranges.
    ''' </summary>
    Private Function CheckPAYHEAMR() As Boolean
        CheckPAYHEAMR = False

        With PAYHEAMR
            ' #1/1/1900# is treated as the blank value of a date control, so equality with it
            ' means the field was not filled in.
            If .qdateDateFrom.DateOnScreen = #1/1/1900# Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen = #1/1/1900# Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            If .qtxtFiscalYear.Text.Trim = "" Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is required.")
                CheckPAYHEAMR = True
                Exit Function
            ' Lengths 1 and 3 are rejected, length 2 is expanded below, and 4 or more passes
            ' unchanged. For example, "5" and "202" fail, while "24" goes on to expansion.
            ElseIf .qtxtFiscalYear.Text.Trim.Length = 1 Or .qtxtFiscalYear.Text.Trim.Length = 3 Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is invalid.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            ' Writes the expanded year back into the text box, so the user sees it and
            ' InCurrentFiscalYear receives the normalised value.
            If .qtxtFiscalYear.Text.Trim.Length = 2 Then
                .qtxtFiscalYear.Text = getFullYear(.qtxtFiscalYear.Text)
            End If

            If .qdateControlDate.DateOnScreen = #1/1/1900# Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date is required.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            ' Runs only after the year has been normalised and the control date is known to be
            ' set.
            If Not InCurrentFiscalYear(.qdateControlDate.DateOnScreen, .qtxtFiscalYear.Text) Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date must be in the entered Fiscal Year.")
                CheckPAYHEAMR = True
                Exit Function
            End If

            ' Each EditValues result is used the same way: Nothing means the group passed, and any
            ' returned box gets focus. The groups are checked in order Cost, Contribution, Share,
            ' Insurance, so the first failing group wins.
            Dim txb As TELTANORSystem.GUI.Controls.TELTANORTextBox
            txb = .benclassCost.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYHEAMR = True
                Exit Function
            End If
            txb = .benclassContribution.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYHEAMR = True
                Exit Function
            End If
            txb = .benclassShare.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYHEAMR = True
                Exit Function
            End If
            txb = .benclassInsurance.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYHEAMR = True
                Exit Function
            End If
        End With

    End Function

    ''' <summary>
    ''' Unlike the other checks, this returns True when input is acceptable and False on error. Only
    ''' the rules for the selected tab run, and a tab not named in the Select Case falls through to
    ''' True.
    ''' </summary>
    Private Function CheckBMGAFI() As Boolean
        With BMGAFI
            Select Case .tabctrlMain.SelectedTab.Name
                Case .tabFilePrep.Name
                    ' The file preparation tab needs one of the four report radio buttons. Passing
                    ' this test falls out of the Select to the final Return True.
                    If Not .rbBMOE01.Checked AndAlso Not .rbBMOE02.Checked AndAlso Not .rbBMOE03.Checked AndAlso Not .rbBM0405.Checked Then
                        DisplayMsg("Report must be selected")
                        Return False
                    End If
                Case .tabctrlBM0400.Name
                    Return CheckBMGAFIBM0400()
                Case .tabctrlBM0401.Name
                    Return CheckBMGAFIBM0401()
                Case .tabctrlDependentUpdate.Name
                    Return CheckBMGAFIBM0410()
            End Select
        End With
        Return True
    End Function

    ''' <summary>
    ''' Dependent update tab. Index 0 of the mask combo is treated as no selection, so a real mask
    ''' must sit at index 1 or later. Dates here are tested with isZeroDate rather than the
    ''' #1/1/1900# comparison used elsewhere.
    ''' </summary>
    Private Function CheckBMGAFIBM0410() As Boolean
        With BMGAFI
            If .qcmbBxSsnMask2.SelectedIndex = 0 Then
                DisplayMsg("Select a SSN Mask.")
                .qcmbBxSsnMask2.Focus()
                Return False
            End If

            If Trim(.qtxtBxYr.Text) = "" Then
                DisplayMsg("Benefit year is required.")
                .qtxtBxYr.Focus()
                Return False
            End If

            If isZeroDate(.qdtpEndDate.DateOnScreen) Then
                DisplayMsg("Dependent end date is required.")
                .qdtpEndDate.Focus()
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns False on the first missing value. A rules flag whose value is a single space counts
    ''' as not chosen. SelectedValue must not be Nothing, because ToString is called on it directly.
    ''' </summary>
    Private Function CheckBMGAFIBM0401() As Boolean
        With BMGAFI
            If isZeroDate(.qdateElection2.DateOnScreen) Then
                DisplayMsg("Election date is required.")
                .qdateElection2.Focus()
                Return False
            End If

            If .qcmbRulesFlag2.SelectedValue.ToString = " " Then
                DisplayMsg("Package Rules Flag is required.")
                .qcmbRulesFlag2.Focus()
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Same shape as CheckBMGAFIBM0401 for the BM0400 tab, plus the SSN mask and package code
    ''' rules.
    ''' </summary>
    Private Function CheckBMGAFIBM0400() As Boolean
        With BMGAFI
            If .qcmbBxSsnMask.SelectedIndex = 0 Then
                DisplayMsg("Select a SSN Mask.")
                .qcmbBxSsnMask.Focus()
                Return False
            End If

            If isZeroDate(.qdateElection.DateOnScreen) Then
                DisplayMsg("Election date is required.")
                .qdateElection.Focus()
                Return False
            End If

            ' Only the first package code slot is inspected, so codes entered in later slots while
            ' slot 0 is blank still fail this rule.
            If Trim(.UcMFPackageCode1.GetValues(True)(0)) = "" Then
                DisplayMsg("$USR Package Code is required.")
                .UcMFPackageCode1.Focus()
                Return False
            End If

            If .qcmbRulesFlag.SelectedValue.ToString = " " Then
                DisplayMsg("Package Rules Flag is required.")
                .qcmbRulesFlag.Focus()
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Same rule sequence and True-means-error convention as CheckPAYHEAMR, applied to the PAYGCCSC
    ''' panel. The three bodies differ only in the panel and the result name.
    ''' </summary>
    Private Function CheckPAYGCCSC() As Boolean
        CheckPAYGCCSC = False

        With PAYGCCSC
            If .qdateDateFrom.DateOnScreen = #1/1/1900# Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen = #1/1/1900# Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            If .qtxtFiscalYear.Text.Trim = "" Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is required.")
                CheckPAYGCCSC = True
                Exit Function
            ElseIf .qtxtFiscalYear.Text.Trim.Length = 1 Or .qtxtFiscalYear.Text.Trim.Length = 3 Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is invalid.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            ' As in CheckPAYHEAMR, a two-character year is replaced in the text box by
            ' getFullYear's result before the containment test.
            If .qtxtFiscalYear.Text.Trim.Length = 2 Then
                .qtxtFiscalYear.Text = getFullYear(.qtxtFiscalYear.Text)
            End If

            If .qdateControlDate.DateOnScreen = #1/1/1900# Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date is required.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            If Not InCurrentFiscalYear(.qdateControlDate.DateOnScreen, .qtxtFiscalYear.Text) Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date must be in the entered Fiscal Year.")
                CheckPAYGCCSC = True
                Exit Function
            End If

            Dim txb As TELTANORSystem.GUI.Controls.TELTANORTextBox
            txb = .benclassCost.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCCSC = True
                Exit Function
            End If
            txb = .benclassContribution.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCCSC = True
                Exit Function
            End If
            txb = .benclassShare.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCCSC = True
                Exit Function
            End If
            txb = .benclassInsurance.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCCSC = True
                Exit Function
            End If
        End With

    End Function

    ''' <summary>
    ''' Identical to CheckPAYGCCSC, except that it reads the PAYGCC panel.
    ''' </summary>
    Private Function CheckPAYGCC() As Boolean
        CheckPAYGCC = False

        With PAYGCC
            If .qdateDateFrom.DateOnScreen = #1/1/1900# Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                CheckPAYGCC = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen = #1/1/1900# Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                CheckPAYGCC = True
                Exit Function
            End If

            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                CheckPAYGCC = True
                Exit Function
            End If

            If .qtxtFiscalYear.Text.Trim = "" Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is required.")
                CheckPAYGCC = True
                Exit Function
            ElseIf .qtxtFiscalYear.Text.Trim.Length = 1 Or .qtxtFiscalYear.Text.Trim.Length = 3 Then
                .qtxtFiscalYear.Focus()
                DisplayMsg("Fiscal Year date is invalid.")
                CheckPAYGCC = True
                Exit Function
            End If

            If .qtxtFiscalYear.Text.Trim.Length = 2 Then
                .qtxtFiscalYear.Text = getFullYear(.qtxtFiscalYear.Text)
            End If

            If .qdateControlDate.DateOnScreen = #1/1/1900# Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date is required.")
                CheckPAYGCC = True
                Exit Function
            End If

            ' The containment test reads the already-expanded year from the text box.
            If Not InCurrentFiscalYear(.qdateControlDate.DateOnScreen, .qtxtFiscalYear.Text) Then
                .qdateControlDate.Focus()
                DisplayMsg("Control date must be in the entered Fiscal Year.")
                CheckPAYGCC = True
                Exit Function
            End If

            Dim txb As TELTANORSystem.GUI.Controls.TELTANORTextBox
            txb = .benclassCost.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCC = True
                Exit Function
            End If
            txb = .benclassContribution.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCC = True
                Exit Function
            End If
            txb = .benclassShare.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCC = True
                Exit Function
            End If
            txb = .benclassInsurance.EditValues
            If Not txb Is Nothing Then
                txb.Focus()
                DisplayMsg("Entered Benefit Classes must be between 01 and 24.")
                CheckPAYGCC = True
                Exit Function
            End If
        End With

    End Function

    ''' <summary>
    ''' Returns True on the first error. Start and End must both be set, Start must not follow End,
    ''' and a Control date is required. The control date is not compared with the range.
    ''' </summary>
    Private Function CheckABT930() As Boolean
        CheckABT930 = False

        With ABT930
            If .qdateStart.DateOnScreen = #1/1/1900# Then
                .qdateStart.Focus()
                DisplayMsg("Start Date is required.")
                CheckABT930 = True
                Exit Function
            End If

            If .qdateEnd.DateOnScreen = #1/1/1900# Then
                .qdateEnd.Focus()
                DisplayMsg("End Date is required.")
                CheckABT930 = True
                Exit Function
            End If

            ' By this point both dates differ from #1/1/1900#, so the comparison always runs.
            ' Equal dates pass; only a Start later than End fails, and focus goes to Start.
            If Not .qdateStart.DateOnScreen = #1/1/1900# Or Not .qdateEnd.DateOnScreen = #1/1/1900# Then
                If .qdateStart.DateOnScreen > .qdateEnd.DateOnScreen Then
                    .qdateStart.Focus()
                    DisplayMsg("Start Date may not be greater than End Date.")
                    CheckABT930 = True
                    Exit Function
                End If
            End If

            If .qdateControl.DateOnScreen = #1/1/1900# Then
                .qdateControl.Focus()
                DisplayMsg("Control Date is required.")
                CheckABT930 = True
                Exit Function
            End If

        End With

    End Function

    ''' <summary>
    ''' Returns True on the first missing value, checked in order: cutoff date, SSN mask, then
    ''' district.
    ''' </summary>
    Private Function CheckABT998() As Boolean
        CheckABT998 = False

        With ABT998
            If .qdateCutoff.DateOnScreen = #1/1/1900# Then
                .qdateCutoff.Focus()
                DisplayMsg("Cutoff Date is required.")
                CheckABT998 = True
                Exit Function
            End If

            ' The mask combo must have a selected value, because ToString is called on it
            ' directly; an empty string means no mask was chosen. The district combo is instead
            ' tested for Nothing.
            If .cboSSNMask.SelectedValue.ToString = "" Then
                .cboSSNMask.Focus()
                DisplayMsg("SSN Mask is required.")
                CheckABT998 = True
                Exit Function
            End If

            If .qcmbDistrict.SelectedValue Is Nothing Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                CheckABT998 = True
                Exit Function
            End If

        End With

    End Function

    ''' <summary>
    ''' Returns True when any non-blank control on the SSN tab fails ValidSSN, which is given
    ''' _MySocketProxy. Every child control is tested, not only text boxes, and the loop stops at
    ''' the first failure so only one message is shown.
    ''' </summary>
    Private Function CheckBm0220() As Boolean
        CheckBm0220 = False

        For Each Cont As Control In BM0220.tabSSN.Controls
            If Trim(Cont.Text) <> "" Then
                ' booFoundSSN is a class-level flag that is cleared before each ValidSSN call.
                booFoundSSN = False
                If Not ValidSSN(_MySocketProxy, Cont.Text) Then
                    CheckBm0220 = True
                    BM0220.tabctrlReports.SelectedIndex = 2
                    DisplayMsg("Invalid SSN entered.")
                    Cont.Focus()
                    Exit For
                End If
            End If
        Next Cont

    End Function

End Class
