' Fills the report's option dropdowns with fixed choices and then applies a per-user default
' string to them. LoadHardCodedDropDowns clears and rebuilds each list, trims the summary-level,
' pay-line, position-summary, deduction and account lists to the codes allowed by the matching
' userSecAllow string, and leaves the first item selected. LoadDefaults then reads userSecPAY830SB
' one character per position, eight positions in all, and moves each list to the matching item. It
' needs the lists built first, because several choices are made by fixed index and the rest pass a
' tag to SelectItemByTag.
Imports TELTANORSystem.SharedTELTANOR
Imports TELTANORSystem.GUI.Controls
Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads userSecPAY830SB by position, one character per parameter. For example "N3S NYDB"
    ''' selects No for terminated employees, SSN mask index 3, summary level S if allowed, skips New
    ''' Page because of the blank, then applies N, Y, D and B to pay lines, position summary,
    ''' deduction and account detail.
    ''' </summary>
    Private Function LoadDefaults() As String
        ' Position 1 has no blank check, but any character other than Y or N simply leaves the
        ' current selection alone.
        If Mid(userSecPAY830SB, 1, 1) = "Y" Then
            'Parm 1 - Y - Include terminated employees
            qcmbInclTerminated.SelectedIndex = 0
        ElseIf Mid(userSecPAY830SB, 1, 1) = "N" Then
            'Parm 1 - N - Exclude terminated employees
            qcmbInclTerminated.SelectedIndex = 1
        End If

        ' A blank means no default for this parameter. If the string is shorter than the position,
        ' Mid returns an empty string, which passes this test but matches no Case, so nothing
        ' changes.
        If Mid(userSecPAY830SB, 2, 1) <> " " Then
            'Parm 2 - Mask SSN
            Select Case Mid(userSecPAY830SB, 2, 1)
                ' Digit n maps to index n because qcmbSSNMask is built with No Masking first and
                ' one through nine in order, with L and R at 10 and 11; reordering that list would
                ' shift every default.
                Case "0"
                    qcmbSSNMask.SelectedIndex = 0
                Case "1"
                    qcmbSSNMask.SelectedIndex = 1
                Case "2"
                    qcmbSSNMask.SelectedIndex = 2
                Case "3"
                    qcmbSSNMask.SelectedIndex = 3
                Case "4"
                    qcmbSSNMask.SelectedIndex = 4
                Case "5"
                    qcmbSSNMask.SelectedIndex = 5
                Case "6"
                    qcmbSSNMask.SelectedIndex = 6
                Case "7"
                    qcmbSSNMask.SelectedIndex = 7
                Case "8"
                    qcmbSSNMask.SelectedIndex = 8
                Case "9"
                    qcmbSSNMask.SelectedIndex = 9
                Case "L"
                    qcmbSSNMask.SelectedIndex = 10
                Case "R"
                    qcmbSSNMask.SelectedIndex = 11
            End Select
        End If

        If Mid(userSecPAY830SB, 3, 1) <> " " Then
            'Parm 3 - Summary level
            Select Case Mid(userSecPAY830SB, 3, 1)
                Case "D" 'Detail
                    ' The same allow test used to build the list, where an empty allow string
                    ' permits every code. A default the user may not use is skipped, so the list
                    ' keeps the selection made when it was built.
                    If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("D") Then
                        SelectItemByTag(qcmbSummaryLevel, "D")
                    End If
                Case "S" 'Summary
                    If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("S") Then
                        SelectItemByTag(qcmbSummaryLevel, "S")
                    End If
                Case "T" 'Total
                    If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("T") Then
                        SelectItemByTag(qcmbSummaryLevel, "T")
                    End If
            End Select
        End If

        ' The New Page list starts with a blank item, so Y and N sit one index later than their
        ' order suggests.
        If Mid(userSecPAY830SB, 4, 1) <> " " Then
            'Parm 4 - New Page
            Select Case Mid(userSecPAY830SB, 4, 1)
                Case "Y" 'Yes
                    qcmbNewPage.SelectedIndex = 1
                Case "N" 'No 
                    qcmbNewPage.SelectedIndex = 2
            End Select
        End If

        ' Pay-line defaults go through SelectItemByTag rather than an index, because disallowed
        ' codes are left out of the list and fixed positions would not hold.
        If Mid(userSecPAY830SB, 5, 1) <> " " Then
            'Parm 5 - Detail level employee paylines
            Select Case Mid(userSecPAY830SB, 5, 1)
                Case "N" 'None
                    If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("N") Then
                        SelectItemByTag(qcmbPayLineDetail, "N")
                    End If
                Case "D" 'Details
                    If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("D") Then
                        SelectItemByTag(qcmbPayLineDetail, "D")
                    End If
                Case "S" 'Summary
                    If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("S") Then
                        SelectItemByTag(qcmbPayLineDetail, "S")
                    End If
                Case "B" 'Both
                    If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("B") Then
                        SelectItemByTag(qcmbPayLineDetail, "B")
                    End If
            End Select
        End If

        ' Only Y and N count here; the blank item in the position summary list cannot be chosen as
        ' a default.
        If Mid(userSecPAY830SB, 6, 1) <> " " Then
            'Parm 6 - Position Summaries
            Select Case Mid(userSecPAY830SB, 6, 1)
                Case "Y"
                    If userSecAllowPosSummary = "" OrElse userSecAllowPosSummary.Contains("Y") Then
                        SelectItemByTag(qcmbPositionSummary, "Y")
                    End If
                Case "N"
                    If userSecAllowPosSummary = "" OrElse userSecAllowPosSummary.Contains("N") Then
                        SelectItemByTag(qcmbPositionSummary, "N")
                    End If
            End Select
        End If

        ' Deduction detail follows the same N, D, S, B codes and allow test as pay lines.
        If Mid(userSecPAY830SB, 7, 1) <> " " Then
            'Parm 7 - Deduction Detail Information
            Select Case Mid(userSecPAY830SB, 7, 1)
                Case "N"
                    If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("N") Then
                        SelectItemByTag(qcmbDeductionDetail, "N")
                    End If
                Case "D"
                    If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("D") Then
                        SelectItemByTag(qcmbDeductionDetail, "D")
                    End If
                Case "S"
                    If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("S") Then
                        SelectItemByTag(qcmbDeductionDetail, "S")
                    End If
                Case "B"
                    If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("B") Then
                        SelectItemByTag(qcmbDeductionDetail, "B")
                    End If
            End Select
        End If

        ' Account detail uses the same four codes, checked against userSecAllowAccountDetail.
        If Mid(userSecPAY830SB, 8, 1) <> " " Then
            'Parm 8 - Account Detail Information
            Select Case Mid(userSecPAY830SB, 8, 1)
                Case "N"
                    If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("N") Then
                        SelectItemByTag(qcmbAccountDetail, "N")
                    End If
                Case "D"
                    If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("D") Then
                        SelectItemByTag(qcmbAccountDetail, "D")
                    End If
                Case "S"
                    If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("S") Then
                        SelectItemByTag(qcmbAccountDetail, "S")
                    End If
                Case "B"
                    If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("B") Then
                        SelectItemByTag(qcmbAccountDetail, "B")
                    End If
            End Select
        End If

        ' Always returns an empty string.
        Return ""
    End Function

    ''' <summary>
    ''' Rebuilds every list from scratch, so calling it again discards earlier selections and resets
    ''' each list to its first item. The second argument of AddItem is the code that LoadDefaults
    ''' matches by tag.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With qcmbNewPage
            .Clear()
            ' The blank New Page item carries a single space as its code, while the blank position
            ' summary item below carries an empty string.
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbPositionSummary
            .Clear()
            .AddItem("", "")
            ' Each choice is added only when the allow string is empty or contains its code, so
            ' with allow string "N" the list holds just the blank item and No.
            If userSecAllowPosSummary = "" OrElse userSecAllowPosSummary.Contains("Y") Then .AddItem("Yes", "Y")
            If userSecAllowPosSummary = "" OrElse userSecAllowPosSummary.Contains("N") Then .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbBxTotalRules
            .Clear()
            .AddItem("", " ")
            ' The number in each label matches its code, so the code alone identifies the rule.
            .AddItem("1 - Include if Paid Date is within Date Range", "1")
            .AddItem("2 - Include only if Effective Year/Quarter match", "2")
            .AddItem("3 - Include if Paid Date or Effective Year/Quarter match", "3")
            .SelectedIndex = 0
        End With

        ' No blank item here, so Yes is the starting choice unless position 1 of the default
        ' string says N.
        With qcmbInclTerminated
            .Clear()
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        ' The order of these items is what LoadDefaults counts on when it selects by index.
        With qcmbSSNMask
            .Clear()
            .AddItem("No Masking", "0")
            .AddItem("1 - Mask one digit", "1")
            .AddItem("2 - Mask two digits", "2")
            .AddItem("3 - Mask three digits", "3")
            .AddItem("4 - Mask four digits", "4")
            .AddItem("5 - Mask five digits", "5")
            .AddItem("6 - Mask six digits", "6")
            .AddItem("7 - Mask seven digits", "7")
            .AddItem("8 - Mask eight digits", "8")
            .AddItem("9 - Mask nine digits", "9")
            .AddItem("L - Left justified external ref", "L")
            .AddItem("R - Right justified external ref", "R")
            .SelectedIndex = 0
        End With

        With qcmbRecordType
            .Clear()
            ' All Records carries an empty code, while the three filters use single letters.
            .AddItem("All Records", "")
            .AddItem("Adjustments", "A")
            .AddItem("Hand Warrants", "H")
            .AddItem("Machine Warrants", "M")
            .SelectedIndex = 0
        End With

        With qcmbCancelledWarr
            .Clear()
            ' Open and Cancelled also uses an empty code and is the starting choice.
            .AddItem("Open and Cancelled", "")
            .AddItem("Cancelled", "C")
            .AddItem("Exclude Cancelled", "X")
            .AddItem("Uncancel", "U")
            .SelectedIndex = 0
        End With

        'Parameter 3
        With qcmbSummaryLevel
            .Clear()
            ' This list has no blank entry, so the first permitted code becomes the selection;
            ' with allow string "ST" the list holds Summary and Totals and starts on Summary.
            If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("D") Then .AddItem("Detail", "D")
            If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("S") Then .AddItem("Summary", "S")
            If userSecAllowSummLevel = "" OrElse userSecAllowSummLevel.Contains("T") Then .AddItem("Totals", "T")
            .SelectedIndex = 0
        End With

        'Parameter 5
        With qcmbPayLineDetail
            .Clear()
            ' Same pattern as summary level: the first permitted code is the starting choice, and
            ' LoadDefaults may move it by tag.
            If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("N") Then .AddItem("None", "N")
            If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("D") Then .AddItem("Pay Line Detail", "D")
            If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("S") Then .AddItem("Pay-type summary only", "S")
            If userSecAllowPayLineDetail = "" OrElse userSecAllowPayLineDetail.Contains("B") Then .AddItem("Both", "B")
            .SelectedIndex = 0
        End With

        'Parameter 7
        With qcmbDeductionDetail
            .Clear()
            ' Deduction choices use the same four codes as pay lines, filtered by their own allow
            ' string.
            If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("N") Then .AddItem("None", "N")
            If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("D") Then .AddItem("Deduction detail only", "D")
            If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("S") Then .AddItem("Deduction summary only", "S")
            If userSecAllowDeductionDetail = "" OrElse userSecAllowDeductionDetail.Contains("B") Then .AddItem("Both", "B")
            .SelectedIndex = 0
        End With

        'Parameter 8
        With qcmbAccountDetail
            .Clear()
            ' Account choices repeat the four-code pattern, filtered by userSecAllowAccountDetail.
            If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("N") Then .AddItem("None", "N")
            If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("D") Then .AddItem("Account detail only", "D")
            If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("S") Then .AddItem("Account summary only", "S")
            If userSecAllowAccountDetail = "" OrElse userSecAllowAccountDetail.Contains("B") Then .AddItem("Both", "B")
            .SelectedIndex = 0
        End With
    End Sub

End Class
