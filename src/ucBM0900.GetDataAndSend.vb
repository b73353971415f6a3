' Builds the BM0900 report's request string from the report form's controls and clears the
' selection tab the user is on. GetData reads each control through the shared frmReport.BM0900
' instance and appends it as a fixed-width slot, so each value's place in the string depends only
' on the order of the Append calls. Send puts a header in front of that data and hands the result
' back through its ByRef argument. ClearField resets the current tab's controls. For the defaults
' it restores on the first tab, GetData can still find a selected item in each combo box.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.QSSNETControls
Partial Public Class ucBM0900
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the data part of the request, with no header. It reads from frmReport.BM0900 rather
    ''' than Me, so it sees that form's controls whichever instance it is called on.
    ''' </summary>
    Private Function GetData() As String
        ' The capacity is only a starting size. The declared widths in this method add up to 404
        ' characters (348 for the slots up to "deductions are", then 80 for the deduction codes
        ' plus 9 separator spaces), well below 4000.
        Dim msgSend As New StringBuilder(4000)
        ' *** Field 1 report title
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBxRpTitle.Text, 30, " "c, True))

        ' *** Field 2 Sort order
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qcmbBxSort.ListItemTag(frmReport.BM0900.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))

        ' *** Field 3 Report type
        msgSend.Append(GetFixedLengthString(IIf(frmReport.BM0900.qchkShowChangesOnly.Checked, "Y", "N").ToString, 1, " "c, True))

        ' *** Field 4 Report type
        msgSend.Append(GetFixedLengthString(IIf(frmReport.BM0900.qchkInclNonBMDed.Checked, "Y", "N").ToString, 1, " "c, True))

        ' *** Field 5 run mode
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qcmbBxRunMode.ListItemTag(frmReport.BM0900.qcmbBxRunMode.SelectedIndex).ToString, 1, " "c, True))

        ' *** field 6 Fiscal Year
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtFiscalYear.Text.Trim, 2, "0"c, False))

        ' *** Field 6 recordDate
        msgSend.Append(GetFixedLengthString(GetDate(frmReport.BM0900.qdateRecordDate.DateOnScreen), 10, " "c, True))

        ' *** Field 7 Orphaned dedutions
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qcmbOrphanedDed.ListItemTag(frmReport.BM0900.qcmbOrphanedDed.SelectedIndex).ToString, 1, " "c, True))

        ' *** FIeld 8 Write zero Amts
        msgSend.Append(GetFixedLengthString(IIf(frmReport.BM0900.qchkWriteZeroAmts.Checked, "Y", "N").ToString, 1, " "c, True))

        ' *** Field 9 - 13 Pay Schedules 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPaySched1.Text, 6, " "c, True))
        ' Each pay schedule slot is appended even when its box is blank, so that all five slots
        ' stay the same width and later fields do not move.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPaySched2.Text, 6, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPaySched3.Text, 6, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPaySched4.Text, 6, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPaySched5.Text, 6, " "c, True))

        ' *** Field 14-18 pay codes 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayCode1.Text, 2, " "c, True))
        ' Pay codes 2 to 5 follow code 1 directly, two characters each. Together the five codes
        ' fill 10 characters.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayCode2.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayCode3.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayCode4.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayCode5.Text, 2, " "c, True))

        ' *** Field 18 - 23 Pay Location 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayLocation1.Text, 4, " "c, True))
        ' Each pay location is four characters, so the five locations take 20 characters in a row.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayLocation2.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayLocation3.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayLocation4.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPayLocation5.Text, 4, " "c, True))

        ' *** Field 24 - 28 Control Group 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtControlGroup1.Text, 4, " "c, True))
        ' Control groups 2 to 5 use the same four-character width and space fill as control group
        ' 1.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtControlGroup2.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtControlGroup3.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtControlGroup4.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtControlGroup5.Text, 4, " "c, True))

        ' *** Field 29 - 33 Bus. Unit 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBU1.Text, 2, " "c, True))
        ' Each business unit is two characters, so the five units take 10 characters in all.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBU2.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBU3.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBU4.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBU5.Text, 2, " "c, True))

        ' *** Field 34 - 38 Benefit Status 1 - 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBenefitStatus1.Text, 2, " "c, True))
        ' The benefit status boxes follow the same two-character pattern as the business units.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBenefitStatus2.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBenefitStatus3.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBenefitStatus4.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtBenefitStatus5.Text, 2, " "c, True))

        ' *** Field 39 - 43 SSN 1- 5
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.mskSSN1.Text, 9, " "c, True))
        ' The masked SSN boxes are read through Text as they stand, and each one gets a
        ' nine-character slot.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.mskSSN2.Text, 9, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.mskSSN3.Text, 9, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.mskSSN4.Text, 9, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.mskSSN5.Text, 9, " "c, True))

        ' *** Field 44 Packages are
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qcmbPackagesAre.ListItemTag(frmReport.BM0900.qcmbPackagesAre.SelectedIndex).ToString, 1, " "c, True))

        '  *** Field 45 - 64 Package Codes 1 - 20
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode1.Text, 2, " "c, True))
        ' Package codes 2 to 20 are appended one after another with no separators. Each is two
        ' characters wide, so the 20 codes fill 40 characters.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode2.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode3.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode4.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode5.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode6.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode7.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode8.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode9.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode10.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode11.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode12.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode13.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode14.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode15.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode16.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode17.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode18.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode19.Text, 2, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPackageCode20.Text, 2, " "c, True))

        ' *** FIeld 65 - 84 plan level 1-10
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan1.Text, 4, " "c, True))
        ' Plans and levels are interleaved as plan 1, level 1, plan 2, level 2 and so on. Each
        ' pair takes 8 characters, so the ten pairs take 80.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel1.Text, 4, " "c, True))

        ' The second plan/level pair starts 8 characters after the first. Each later pair moves on
        ' by another 8.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan2.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel2.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan3.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel3.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan4.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel4.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan5.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel5.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan6.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel6.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan7.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel7.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan8.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel8.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan9.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel9.Text, 4, " "c, True))

        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtPlan10.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtLevel10.Text, 4, " "c, True))

        ' *** field 85 deductions are
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qcmbDeductionsAre.ListItemTag(frmReport.BM0900.qcmbDeductionsAre.SelectedIndex).ToString, 1, " "c, True))

        ' *** Field 86
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction1.Text, 4, " "c, True))
        ' The deduction codes are grouped by single spaces, with one space after code 1 and then
        ' one after every second code. Relative to the start of the codes, code 1 sits at 0 to 3,
        ' a space at 4, codes 2 and 3 at 5 to 12, and a space at 13. The pattern repeats until
        ' code 20, which has no space after it.
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction2.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction3.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction4.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction5.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction6.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction7.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction8.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction9.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        ' The same pattern continues here: a space follows each odd-numbered code from 1 to 19.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction10.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction11.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction12.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction13.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction14.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction15.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction16.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction17.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction18.Text, 4, " "c, True))
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction19.Text, 4, " "c, True))
        msgSend.Append(Space(1))
        ' Code 20 ends the record and has no separator space after it.
        msgSend.Append(GetFixedLengthString(frmReport.BM0900.qtxtDeduction20.Text, 4, " "c, True))

        ' No terminator or length prefix is added. The record ends with the last character of
        ' deduction code 20.
        Return msgSend.ToString
    End Function

    ''' <summary>
    ''' Because Send is Shared, it cannot use Me and gets its data from frmReport.BM0900. The value
    ''' passed in through msgSend is ignored and replaced.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' The report number is the fixed two-character value "00" at the start of the header.
        Dim strReportNo As String = "00"
        ' PadLeft only adds leading zeros and never shortens a string. A user value longer than 3
        ' characters (or 4, for year and site) would therefore widen the header and move
        ' everything after it.
        Dim strSystem As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The trailing spaces belong to the literal. They keep the report name at 30 characters,
        ' so the data after it starts at a fixed place.
        Dim strReportName As String = "bm0900st.!pjsch.!pact         "
        ' Starts empty so that the loop below adds exactly the number of spaces it counts.
        Dim strSpace As String = ""
        ' Adds 37 spaces, which is the same as Space(37). With a 2-character report number,
        ' 3-character system, 4-character year, 4-character site, these 37 spaces and the
        ' 30-character name, the header is 80 characters. The data then starts at the 81st
        ' character.
        For i As Integer = 1 To 37
            strSpace += " "
        Next
        ' Builds the data in the same order and widths that GetData uses.
        Dim strData As String = frmReport.BM0900.GetData
        ' The order of the parts here fixes the layout of the header. The data from GetData is
        ' always the last part.
        msgSend = String.Concat(strReportNo, strSystem, strYear, strSite, strSpace, strReportName, strData)
    End Sub

    ''' <summary>
    ''' Clears only the tab currently shown in tabctrlReports, so entries on the other tabs stay as
    ''' they are.
    ''' </summary>
    Public Sub ClearField()
        ' Only indexes 0, 1 and 2 are handled. Any other selected index leaves every control
        ' unchanged.
        Select Case tabctrlReports.SelectedIndex
            Case 0
                ClearControls(tabReportSelections)
                ' This runs after ClearControls, so run mode is set to item 1 rather than left
                ' with no selection. That gives GetData's ListItemTag lookup a valid index for the
                ' run mode field.
                qcmbBxRunMode.SelectedIndex = 1
                qchkInclNonBMDed.Checked = False
                ' Both check boxes are set to unchecked after the clear, so GetData sends "N" for
                ' them until the user checks them again.
                qchkShowChangesOnly.Checked = False
                qchkInclNonBMDed.Checked = False
            Case 1
                ' The employee selection tab gets no defaults after clearing, so its boxes are
                ' sent as blank slots of their full widths.
                ClearControls(TabEmployeeSelection)
            ' The deduction selection tab is cleared the same way, with no defaults restored
            ' afterwards.
            Case 2
                ClearControls(TabDedSel)
        End Select
    End Sub
End Class
