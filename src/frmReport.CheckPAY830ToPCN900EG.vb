' Validates the input panels of the report form, with one Check function per panel. Each function
' reads its panel's controls through a With block, shows a message through DisplayMsg and moves
' focus to the control at fault. The functions use two return conventions: the PAY and PYCFTD
' checks return True when an error was found, while the VLD and PCN checks return True when the
' input is valid, so a caller must read each result by its own meaning. Most checks are ElseIf
' chains that stop at the first failure, but CheckPAY830 runs every test. Where a panel date
' equals #12/31/1899#, the code treats the date as not entered.
Option Strict Off
Option Explicit On

Partial Public Class frmReport
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns True when any rule fails and False when all pass. The tests are separate If blocks
    ''' rather than an ElseIf chain, so one click can show several messages. Each failure calls
    ''' Focus, so focus ends on the last failing control. For example, Year "1850" with no Quarter
    ''' shows the range message and then the quarter message, and focus lands on the Quarter box.
    ''' </summary>
    Private Function CheckPAY830() As Boolean
        CheckPAY830 = False

        ' The first test accepts either a paid-from date or an effective year. A paid-to date
        ' alone does not satisfy it, because only qdateDatePaidFrom is compared with the
        ' empty-date value.
        With Me.PAY830
            ''Either Date range or effective year must be entered
            If .qdateDatePaidFrom.DateOnScreen = #12/31/1899# And Trim(.qtxtEffectiveYear.Text) = "" Then
                CheckPAY830 = True
                DisplayMsg("Either Date Range or Effective Year must be entered.")
                .qdateDatePaidFrom.Focus()
            End If
            If Trim(.qtxtEffectiveYear.Text) = "" Then
                ''Do nothing
            ElseIf CInt(.qtxtEffectiveYear.Text) < 1900 Or CInt(.qtxtEffectiveYear.Text) > 2099 Then
                CheckPAY830 = True
                DisplayMsg("Effective year must be between 1900 and 2099")
                .qtxtEffectiveYear.Focus()
            End If
            ' Year and Quarter must be entered together. Each direction has its own test, so a
            ' half-filled pair always gives exactly one of these two messages.
            If Trim(.qtxtEffectiveYear.Text) <> "" Then
                If Trim(.qtxtEffectiveQuarter.Text) = "" Then
                    CheckPAY830 = True
                    DisplayMsg("If Effective Year is entered, Quarter must be entered.")
                    .qtxtEffectiveQuarter.Focus()
                End If
            End If
            If Trim(.qtxtEffectiveQuarter.Text) <> "" Then
                If Trim(.qtxtEffectiveYear.Text) = "" Then
                    CheckPAY830 = True
                    DisplayMsg("If Effective Quarter is entered, Year must be entered.")
                    .qtxtEffectiveYear.Focus()
                End If
            End If
            ' When both a date range and a year are given, the combo box must move off index 0,
            ' which the code treats as no Compute Totals Rule chosen.
            If (Trim(.qtxtEffectiveYear.Text) <> "") Then
                If (.qdateDatePaidFrom.DateOnScreen <> #12/31/1899#) Then
                    If .qcmbBxTotalRules.SelectedIndex = 0 Then
                        CheckPAY830 = True
                        DisplayMsg("Compute Totals Rule must be selected if Date Range and Effective Year are entered.")
                        .qcmbBxTotalRules.Focus()
                    End If
                End If
            End If
            ' If both dates are left at the empty value they compare equal and pass. If only the
            ' To date is empty, its value is earlier than a real From date, so the user sees this
            ' message.
            If .qdateDatePaidFrom.DateOnScreen > .qdateDatePaidTo.DateOnScreen Then
                CheckPAY830 = True
                DisplayMsg("Date To may not be earlier than Date From")
                .qdateDatePaidTo.Focus()
            End If
            ' This is a plain text comparison, and the To name is not trimmed or checked for
            ' blank. A From of "B" with an empty To gives "B" > "", so the test fails and an
            ' open-ended name range is rejected.
            If .qtxtLastNameFrom.Text > .qtxtLastNameTo.Text Then
                CheckPAY830 = True
                DisplayMsg("Last Name To may not be greater than Last Name From")
                .qtxtLastNameTo.Focus()
            End If
            ' Selecting by SSN excludes the name range. Only Last Name From is tested, so a To
            ' name alone passes this rule.
            If Trim(.mskSSN1.Text) <> "" Then
                If Trim(.qtxtLastNameFrom.Text) <> "" Then
                    CheckPAY830 = True
                    DisplayMsg("Name Range is not allowed when selecting by SSN")
                    .qtxtLastNameFrom.Focus()
                End If
            End If
        End With
    End Function
    ''' <summary>
    ''' Returns True on the first failure and False when all pass. The ElseIf chain means the user
    ''' sees one message at a time, in the order title, dates, years, quarters and then year/quarter
    ''' order.
    ''' </summary>
    Private Function CheckPAY832() As Boolean
        CheckPAY832 = False

        With Me.PAY832
            'Report Title may not be blank
            If .qtxtBxRpTitle.Text.Trim = "" Then
                DisplayMsg("Report title is required.")
                .qtxtBxRpTitle.Focus()
                CheckPAY832 = True
                'Date range must be entered - both dates
            ElseIf .qdateDatePaidFrom.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date range is required.")
                .qdateDatePaidFrom.Focus()
                CheckPAY832 = True
            ElseIf .qdateDatePaidTo.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date range is required.")
                .qdateDatePaidTo.Focus()
                CheckPAY832 = True
                'From date cannot be after the To date.
            ElseIf .qdateDatePaidTo.DateOnScreen < .qdateDatePaidFrom.DateOnScreen Then
                DisplayMsg("From Date may not be after the To Date.")
                .qdateDatePaidFrom.Focus()
                CheckPAY832 = True
                'Effective year and quarter is required. Both qtrs.
            ElseIf .qtxtEffectiveYearFrom.Text.Trim = "" Then
                DisplayMsg("Effective Year is required.")
                .qtxtEffectiveYearFrom.Focus()
                CheckPAY832 = True
            ElseIf CInt(.qtxtEffectiveYearFrom.Text) < 1900 Or CInt(.qtxtEffectiveYearFrom.Text) > 2099 Then
                DisplayMsg("Effective Year must be between 1900 and 2099.")
                .qtxtEffectiveYearFrom.Focus()
                CheckPAY832 = True
            ElseIf .qtxtEffectiveYearTo.Text.Trim = "" Then
                DisplayMsg("Effective Year is required.")
                .qtxtEffectiveYearTo.Focus()
                CheckPAY832 = True
            ElseIf CInt(.qtxtEffectiveYearTo.Text) < 1900 Or CInt(.qtxtEffectiveYearTo.Text) > 2099 Then
                DisplayMsg("Effective Year must be between 1900 and 2099.")
                .qtxtEffectiveYearTo.Focus()
                CheckPAY832 = True
            ElseIf .qtxtEffectiveQuarterFrom.Text.Trim = "" Then
                DisplayMsg("Effective Quarter is required.")
                .qtxtEffectiveQuarterFrom.Focus()
                CheckPAY832 = True
            ElseIf .qtxtEffectiveQuarterTo.Text.Trim = "" Then
                DisplayMsg("Effective Quarter is required.")
                .qtxtEffectiveQuarterTo.Focus()
                CheckPAY832 = True
            ' Years and quarters are compared as text. Because the range test above only lets 1900
            ' to 2099 through, plain four-digit years compare in numeric order. For example, From
            ' 2010 quarter 3 and To 2010 quarter 2 has equal years, and "2" < "3" is True, so the
            ' period is rejected and focus returns to Year From.
            ElseIf .qtxtEffectiveYearTo.Text < .qtxtEffectiveYearFrom.Text _
                Or (.qtxtEffectiveYearTo.Text = .qtxtEffectiveYearFrom.Text _
                    And .qtxtEffectiveQuarterTo.Text < .qtxtEffectiveQuarterFrom.Text) Then
                DisplayMsg("Effective Year and Quarter From may not be after " + _
                           "Effective Year and Quarter To.")
                .qtxtEffectiveYearFrom.Focus()
                CheckPAY832 = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Returns True when the Year box is blank after trimming. No format or range test is made.
    ''' </summary>
    Private Function CheckPAY835() As Boolean
        CheckPAY835 = False
        With Me.PAY835
            If Trim(.qtxtYear.Text) = "" Then
                DisplayMsg("Year is required.")
                .qtxtYear.Focus()
                CheckPAY835 = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the same rule as CheckPAY835: True means the Year box is blank.
    ''' </summary>
    Private Function CheckPAY836() As Boolean
        CheckPAY836 = False

        With Me.PAY836
            If Trim(.qtxtYear.Text) = "" Then
                DisplayMsg("Year is required.")
                .qtxtYear.Focus()
                CheckPAY836 = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the same blank-year rule, trimming with String.Trim instead of the Trim function.
    ''' </summary>
    Private Function CheckPAY910() As Boolean
        CheckPAY910 = False

        With Me.PAY910
            If .qtxtYear.Text.Trim = "" Then
                DisplayMsg("Year is required.")
                .qtxtYear.Focus()
                CheckPAY910 = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Returns True on the first failure. Emptiness of the dates is decided by isZeroDate instead
    ''' of a comparison with #12/31/1899#. Both dates must pass that test before they are compared.
    ''' </summary>
    Private Function CheckPAY833() As Boolean
        CheckPAY833 = False

        With Me.PAY833
            If isZeroDate(.qdateDatePaidFrom.DateOnScreen) Then
                DisplayMsg("Paid Date From is required.")
                .qdateDatePaidFrom.Focus()
                CheckPAY833 = True
            ElseIf isZeroDate(.qdateDatePaidTo.DateOnScreen) Then
                DisplayMsg("Paid Date To is required.")
                .qdateDatePaidTo.Focus()
                CheckPAY833 = True
            ElseIf .qdateDatePaidTo.DateOnScreen < .qdateDatePaidFrom.DateOnScreen Then
                DisplayMsg("Paid Date To may not be less than Date From.")
                .qdateDatePaidTo.Focus()
                CheckPAY833 = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the opposite convention to the PAY checks: True means valid, and each failure sets
    ''' False. The required fields are checked in a fixed order, and only the first missing one is
    ''' reported.
    ''' </summary>
    Private Function CheckVLD010() As Boolean
        CheckVLD010 = True
        With Me.VLD010
            If Trim(.qtxtPYHistFile.Text) = "" Then 'Payroll History File
                DisplayMsg("Payroll History File is required")
                .qtxtPYHistFile.Focus()
                CheckVLD010 = False
            ElseIf Trim(.qtxtProcMonth.Text) = "" Then  'Processing Month
                DisplayMsg("Processing Month is required")
                .qtxtProcMonth.Focus()
                CheckVLD010 = False
            ElseIf Trim(.qtxtProcYear.Text) = "" Then ''Processing Year"
                DisplayMsg("Processing Year is required")
                .qtxtProcYear.Focus()
                CheckVLD010 = False
            ElseIf Trim(.qtxtCycleB.Text) = "" Then ''Group B Cycle
                DisplayMsg("Group B Cycle is required")
                .qtxtCycleB.Focus()
                CheckVLD010 = False
            ElseIf Trim(.qtxtDedProcFrom.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle From is required")
                .qtxtDedProcFrom.Focus()
                CheckVLD010 = False
            ElseIf Trim(.qtxtDedProcTo.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle To is required")
                .qtxtDedProcTo.Focus()
                CheckVLD010 = False
            ' The cycle values are compared as text, not as numbers. A From of "2" and a To of
            ' "10" is rejected because "2" > "10" as strings, while "02" and "10" passes.
            ElseIf .qtxtDedProcFrom.Text > .qtxtDedProcTo.Text Then
                DisplayMsg("Cycle From may not be greater than Cycle To")
                .qtxtDedProcFrom.Focus()
                CheckVLD010 = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Keeps the same field order, messages and text-based cycle comparison as CheckVLD010. The
    ''' first field read is qtxtBenHistFile rather than qtxtPYHistFile.
    ''' </summary>
    Private Function CheckVLD011() As Boolean
        CheckVLD011 = True
        With Me.VLD011
            If Trim(.qtxtBenHistFile.Text) = "" Then
                DisplayMsg("Payroll History File is required")
                .qtxtBenHistFile.Focus()
                CheckVLD011 = False
            ElseIf Trim(.qtxtProcMonth.Text) = "" Then
                DisplayMsg("Processing Month is required")
                .qtxtProcMonth.Focus()
                CheckVLD011 = False
            ElseIf Trim(.qtxtProcYear.Text) = "" Then
                DisplayMsg("Processing Year is required")
                .qtxtProcYear.Focus()
                CheckVLD011 = False
            ElseIf Trim(.qtxtCycleB.Text) = "" Then
                DisplayMsg("Group B Cycle is required")
                .qtxtCycleB.Focus()
                CheckVLD011 = False
            ElseIf Trim(.qtxtDedProcFrom.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle From is required")
                .qtxtDedProcFrom.Focus()
                CheckVLD011 = False
            ElseIf Trim(.qtxtDedProcTo.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle To is required")
                .qtxtDedProcTo.Focus()
                CheckVLD011 = False
            ElseIf .qtxtDedProcFrom.Text > .qtxtDedProcTo.Text Then
                DisplayMsg("Cycle From may not be greater than Cycle To")
                .qtxtDedProcFrom.Focus()
                CheckVLD011 = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Follows the same sequence as CheckVLD011 against the VLD015 panel. True means all fields
    ''' passed.
    ''' </summary>
    Private Function CheckVLD015() As Boolean
        CheckVLD015 = True
        With Me.VLD015
            If Trim(.qtxtBenHistFile.Text) = "" Then
                DisplayMsg("Payroll History File is required")
                .qtxtBenHistFile.Focus()
                CheckVLD015 = False
            ElseIf Trim(.qtxtProcMonth.Text) = "" Then
                DisplayMsg("Processing Month is required")
                .qtxtProcMonth.Focus()
                CheckVLD015 = False
            ElseIf Trim(.qtxtProcYear.Text) = "" Then
                DisplayMsg("Processing Year is required")
                .qtxtProcYear.Focus()
                CheckVLD015 = False
            ElseIf Trim(.qtxtCycleB.Text) = "" Then
                DisplayMsg("Group B Cycle is required")
                .qtxtCycleB.Focus()
                CheckVLD015 = False
            ElseIf Trim(.qtxtDedProcFrom.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle From is required")
                .qtxtDedProcFrom.Focus()
                CheckVLD015 = False
            ElseIf Trim(.qtxtDedProcTo.Text) = "" Then
                DisplayMsg("Deduction Processing Cycle To is required")
                .qtxtDedProcTo.Focus()
                CheckVLD015 = False
            ElseIf .qtxtDedProcFrom.Text > .qtxtDedProcTo.Text Then
                DisplayMsg("Cycle From may not be greater than Cycle To")
                .qtxtDedProcFrom.Focus()
                CheckVLD015 = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Returns True when valid. The First SSN test applies only when frmReport.selTree equals
    ''' "pcn310". For any other selection the chain starts at Year.
    ''' </summary>
    Private Function CheckPCN300() As Boolean
        CheckPCN300 = True
        With Me.PCN300
            If frmReport.selTree = "pcn310" AndAlso Trim(.mskFirstSSN.Text) = "" Then
                DisplayMsg("First SSN is required.")
                .mskFirstSSN.Focus()
                CheckPCN300 = False
            ElseIf Trim(.qtxtYear.Text) = "" Then
                DisplayMsg("Year is required.")
                .qtxtYear.Focus()
                CheckPCN300 = False
            ElseIf Trim(.qtxtPayrollNumber.Text) = "" Then
                DisplayMsg("Payroll Number is required.")
                .qtxtPayrollNumber.Focus()
                CheckPCN300 = False
            ' Index 0 of the SSN mask list is treated as no mask selected.
            ElseIf .qcmbBxSsnMask.SelectedIndex = 0 Then
                DisplayMsg("Please select a SSN Mask.")
                .qcmbBxSsnMask.Focus()
                CheckPCN300 = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Returns True when valid. The Year test compares the raw text with "" without trimming, so a
    ''' Year of only spaces passes here, unlike the PAY and VLD checks.
    ''' </summary>
    Private Function CheckPCN510() As Boolean
        CheckPCN510 = True
        With Me.PCN510
            If .qtxtYear.Text = "" Then
                CheckPCN510 = False
                DisplayMsg("You must enter a value in the Year field.")

                ' Any exception from Focus is caught and dropped. The False result and the message
                ' already shown still stand.
                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try

            ElseIf String.Compare(.qtxtNameFrom.Text, .qtxtNameTo.Text) > 0 Then
                CheckPCN510 = False
                DisplayMsg("Last Name From value should come before Last Name To value alphabetically.")

                Try
                    .qtxtNameFrom.Focus()
                Catch exc As Exception
                End Try

                Exit Function
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the same rules as CheckPCN510, with the Year test untrimmed and a culture-aware name
    ''' order. True means valid.
    ''' </summary>
    Private Function CheckPCN610() As Boolean
        CheckPCN610 = True
        With Me.PCN610
            If .qtxtYear.Text = "" Then
                CheckPCN610 = False
                DisplayMsg("You must enter a value in the Year field.")

                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try

            ElseIf String.Compare(.qtxtNameFrom.Text, .qtxtNameTo.Text) > 0 Then
                CheckPCN610 = False
                DisplayMsg("Last Name From value should come before Last Name To value alphabetically.")

                Try
                    .qtxtNameFrom.Focus()
                Catch exc As Exception
                End Try
            End If
        End With
    End Function
    ''' <summary>
    ''' Has one rule: the untrimmed Year text must not be empty. True means valid.
    ''' </summary>
    Private Function CheckPCN900() As Boolean
        CheckPCN900 = True

        With Me.PCN900
            ''Validation routine
            If .qtxtYear.Text = "" Then
                CheckPCN900 = False
                DisplayMsg("You must enter a value in the Year field.")
                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try
            End If
        End With
    End Function
    ''' <summary>
    ''' Matches CheckPCN300 against the PCN300EG panel. Here the First SSN is required only when
    ''' frmReport.selTree equals "pcn310eg".
    ''' </summary>
    Private Function CheckPCN300EG() As Boolean
        CheckPCN300EG = True
        With Me.PCN300EG
            If frmReport.selTree = "pcn310eg" AndAlso Trim(.mskFirstSSN.Text) = "" Then
                DisplayMsg("First SSN is required.")
                .mskFirstSSN.Focus()
                CheckPCN300EG = False
            ElseIf Trim(.qtxtYear.Text) = "" Then
                DisplayMsg("Year is required.")
                .qtxtYear.Focus()
                CheckPCN300EG = False
            ElseIf Trim(.qtxtPayrollNumber.Text) = "" Then
                DisplayMsg("Payroll Number is required.")
                .qtxtPayrollNumber.Focus()
                CheckPCN300EG = False
            ElseIf .qcmbBxSsnMask.SelectedIndex = 0 Then
                DisplayMsg("Please select a SSN Mask.")
                .qcmbBxSsnMask.Focus()
                CheckPCN300EG = False
            End If
        End With
    End Function
    ''' <summary>
    ''' Applies the CheckPCN510 rules to the PCN510EG panel: the Year must be non-empty, then the
    ''' name range is put in order by String.Compare.
    ''' </summary>
    Private Function CheckPCN510EG() As Boolean
        CheckPCN510EG = True
        With Me.PCN510EG
            If .qtxtYear.Text = "" Then
                CheckPCN510EG = False
                DisplayMsg("You must enter a value in the Year field.")
                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try
            ElseIf String.Compare(.qtxtNameFrom.Text, .qtxtNameTo.Text) > 0 Then
                CheckPCN510EG = False
                DisplayMsg("Last Name From value should come before Last Name To value alphabetically.")
                Try
                    .qtxtNameFrom.Focus()
                Catch exc As Exception
                End Try
            End If
        End With
    End Function
    ''' <summary>
    ''' Applies the same two rules to the PCN610EG panel. Focus failures are caught so the result is
    ''' still returned.
    ''' </summary>
    Private Function CheckPCN610EG() As Boolean
        CheckPCN610EG = True
        With Me.PCN610EG
            If .qtxtYear.Text = "" Then
                CheckPCN610EG = False
                DisplayMsg("You must enter a value in the Year field.")
                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try
            ElseIf String.Compare(.qtxtNameFrom.Text, .qtxtNameTo.Text) > 0 Then
                CheckPCN610EG = False
                DisplayMsg("Last Name From value should come before Last Name To value alphabetically.")
                Try
                    .qtxtNameFrom.Focus()
                Catch exc As Exception
                End Try
            End If
        End With
    End Function
    ''' <summary>
    ''' Applies the single non-empty Year rule to the PCN900EG panel. True means valid.
    ''' </summary>
    Private Function CheckPCN900EG() As Boolean
        CheckPCN900EG = True

        With Me.PCN900EG
            ''Validation routine
            If .qtxtYear.Text = "" Then
                CheckPCN900EG = False
                DisplayMsg("You must enter a value in the Year field.")
                Try
                    .qtxtYear.Focus()
                Catch exc As Exception
                End Try
            End If
        End With
    End Function
    ''' <summary>
    ''' Uses the PAY convention: True means an error was found. District, Date From and Date To are
    ''' each required, in that order, before the two dates are compared.
    ''' </summary>
    Private Function CheckPYCFTD() As Boolean
        CheckPYCFTD = False

        With Me.PYCFTD

            'district is required
            If .qcmbDistrict.Text.ToString.Trim = "" Then
                DisplayMsg("District is required")
                .qcmbDistrict.Focus()
                CheckPYCFTD = True
                'Date from is required
            ElseIf .qdateDateFrom.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date From is required")
                .qdateDateFrom.Focus()
                CheckPYCFTD = True
                'Date To is required
            ElseIf .qdateDateTo.DateOnScreen = #12/31/1899# Then
                DisplayMsg("Date To is required")
                .qdateDateTo.Focus()
                CheckPYCFTD = True
                'date to cannot be before date from
            ElseIf .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                DisplayMsg("Date To may not be less than Date From")
                .qdateDateTo.Focus()
                CheckPYCFTD = True
            End If

        End With

    End Function
End Class
