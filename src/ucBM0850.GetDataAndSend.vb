' Builds the fixed-width request message for the BM0850 report and keeps several entry boxes
' numeric. Send assembles a header from the user's division, year and site, a 37-space gap and a
' 30-character program literal, then appends the parameter block that GetData reads from the
' controls. Both read the shared form instance frmReport.BM0850 rather than the object they are
' called on, so the selections must be made on that instance before Send runs. The KeyPress
' handlers filter typed characters, and ClearField restores the selections to their starting
' defaults.
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class ucBM0850
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Concatenates every selection in a fixed order and width, so the result is read by position;
    ''' inserting, removing or resizing any field moves the offset of every field after it. The
    ''' widths passed add up to 209: 48 through the two blanks after the start date, 10 each for the
    ''' BU, RC and benefit-status groups, 30 for the package pairs, 40 for the plan/level pairs, 8
    ''' for the plan range, 30 for vendors, 4 for the combo flags and 19 for the trailing blanks and
    ''' flags.
    ''' </summary>
    Private Function GetData() As String
        ' 4000 is only the initial capacity; the builder grows if the text is longer.
        Dim aField As New System.Text.StringBuilder(4000)

        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBxRpTitle.Text, 30, " "c, True))
        ' Combo boxes contribute the tag of the selected item, not its displayed text, cut or
        ' padded to one column.
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbBxSort.ListItemTag(frmReport.BM0850.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbBxRunMode.ListItemTag(frmReport.BM0850.qcmbBxRunMode.SelectedIndex).ToString, 1, " "c, True))
        ' IIf returns Object, hence the ToString; each checkbox becomes a single Y or N.
        aField.Append(GetFixedLengthString(IIf(frmReport.BM0850.qchkUpdLockedFTE.Checked, "Y", "N").ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(IIf(frmReport.BM0850.qchkUpdLockedSalary.Checked, "Y", "N").ToString, 1, " "c, True))
        ' The position-control year is trimmed and is the only field filled with "0" and passed
        ' False as the last argument, unlike the space-filled text fields.
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPosCtlYear.Text.Trim, 2, "0"c, False))
        aField.Append(GetFixedLengthString(IIf(frmReport.BM0850.qchkUpdLockedEmployee.Checked, "Y", "N").ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(IIf(frmReport.BM0850.qchkUpdLockedEmployer.Checked, "Y", "N").ToString, 1, " "c, True))
        ' The start date takes 8 columns and is followed by 2 blank columns that hold its place in
        ' the layout.
        aField.Append(GetFixedLengthString(GetDate(frmReport.BM0850.qdateStart.Value), 8, " "c, True))
        aField.Append(Space(2))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBU1.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBU2.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBU3.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBU4.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBU5.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtRC1.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtRC2.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtRC3.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtRC4.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtRC5.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBenefitStatus1.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBenefitStatus2.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBenefitStatus3.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBenefitStatus4.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtBenefitStatus5.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageCode1.Text, 2, " "c, True))
        ' Package fields alternate per entry: a 2-column code followed by its 4-column level, five
        ' times.
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageLevel1.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageCode2.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageLevel2.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageCode3.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageLevel3.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageCode4.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageLevel4.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageCode5.Text, 2, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPackageLevel5.Text, 4, " "c, True))
        ' Plans likewise alternate a 4-column plan with its 4-column level.
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlan1.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtLevel1.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlan2.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtLevel2.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlan3.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtLevel3.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlan4.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtLevel4.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlan5.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtLevel5.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlanFrom.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtPlanTo.Text, 4, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtVendor1.Text, 6, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtVendor2.Text, 6, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtVendor3.Text, 6, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtVendor4.Text, 6, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtVendor5.Text, 6, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbAllPlans.ListItemTag(frmReport.BM0850.qcmbAllPlans.SelectedIndex).ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbSection125.ListItemTag(frmReport.BM0850.qcmbSection125.SelectedIndex).ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbPrimary.ListItemTag(frmReport.BM0850.qcmbPrimary.SelectedIndex).ToString, 1, " "c, True))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qcmbCobra.ListItemTag(frmReport.BM0850.qcmbCobra.SelectedIndex).ToString, 1, " "c, True))
        ' Blank filler: 8 columns before the M flag and another 8 before the final one-column D
        ' flag.
        aField.Append(Space(8))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtMFlag.Text, 2, " "c, True))
        aField.Append(Space(8))
        aField.Append(GetFixedLengthString(frmReport.BM0850.qtxtDFlag.Text, 1, " "c, True))

        Return aField.ToString
    End Function
    ''' <summary>
    ''' Shared, so it can run without an instance; the message is returned through the ByRef
    ''' argument rather than a return value.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim aStatus As String = "00"
        ' PadLeft only pads on the left and never truncates, so a value longer than its width is
        ' kept whole and shifts every later field to the right.
        Dim aDivision As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim aYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim aSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' Fixed 30-character program literal, trailing blanks included.
        Dim aProgName As String = "bm0855st.!pjsch.!pact         "
        Dim aData As String = frmReport.BM0850.GetData()
        ' With each part at its nominal width, the layout is status at 0-1, division 2-4, year
        ' 5-8, site 9-12, gap 13-49, program 50-79, and the 209-character data block from offset
        ' 80.
        msgSend = aStatus & aDivision & aYear & aSite & Space(37) & aProgName & aData
    End Sub

    Private Sub qtxtPosCtlYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtPosCtlYear.KeyPress
        ' Chr(8) is backspace, allowed through so the user can still delete.
        If e.KeyChar <> Chr(8) Then
            ' Any other non-digit has its character blanked out, so only digits and backspace
            ' reach the box.
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' One handler applies the same digit-only rule to all five vendor boxes.
    ''' </summary>
    Private Sub qtxtVendor1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtVendor5.KeyPress, qtxtVendor4.KeyPress, qtxtVendor3.KeyPress, qtxtVendor2.KeyPress, qtxtVendor1.KeyPress
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shares the digit-only rule across the five BU and five RC boxes.
    ''' </summary>
    Private Sub qtbAge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtRC5.KeyPress, qtxtRC4.KeyPress, qtxtRC3.KeyPress, qtxtRC2.KeyPress, qtxtRC1.KeyPress, qtxtBU5.KeyPress, qtxtBU4.KeyPress, qtxtBU3.KeyPress, qtxtBU2.KeyPress, qtxtBU1.KeyPress
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Public Sub ClearField()
        ' Clears first so the defaults set below are not wiped out by the general reset.
        ClearControls2(tabReportSelections.Controls)
        qchkUpdLockedEmployee.Checked = True
        qchkUpdLockedEmployer.Checked = True
        qchkUpdLockedFTE.Checked = True
        qchkUpdLockedSalary.Checked = True
        ' Index 1 selects the second run-mode entry as the default.
        qcmbBxRunMode.SelectedIndex = 1
    End Sub
End Class
