' Builds the request message for this report from the values on its selection tabs, and wires up
' the helpers that feed those values. LoadHardCodedDropDowns gives each option combo a fixed list
' whose tags, not display text, become the message codes. The lookup buttons open master-file
' selection forms. GetData reads the controls of the instance held in frmReport.BM0220 in a fixed
' order and packs each into a requested width. Send puts a fixed header in front of that payload,
' so the message depends on the dropdowns having been loaded before it is called.
Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucBM0220
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each combo is cleared before its items are added, so calling this again rebuilds the lists
    ''' rather than adding duplicates. The second AddItem argument is the tag that GetData sends.
    ''' Because GetData looks up the tag by SelectedIndex, reordering items changes the code sent
    ''' for a given position.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Me.qcmbBxSort.Clear()
        Me.qcmbBxSort.AddItem("Bargaining Unit and then Employee Name", "1")
        Me.qcmbBxSort.AddItem("Employee Name", "2")
        Me.qcmbBxSort.SelectedIndex = 0
        Me.qcmbBxDependentSort.Clear()
        Me.qcmbBxDependentSort.AddItem("Name", "1")
        Me.qcmbBxDependentSort.AddItem("Date of Birth", "2")
        Me.qcmbBxDependentSort.AddItem("Relation to Employee", "3")
        Me.qcmbBxDependentSort.AddItem("Coverage End Date", "4")
        Me.qcmbBxDependentSort.SelectedIndex = 0
        Me.qcmbSection125.Clear()
        ' The blank choice has a one-space tag, so an unanswered Yes/No option still takes up its
        ' one-character field in the message.
        Me.qcmbSection125.AddItem("", " ")
        Me.qcmbSection125.AddItem("Yes", "Y")
        Me.qcmbSection125.AddItem("No", "N")
        Me.qcmbSection125.SelectedIndex = 0
        Me.qcmbCobra.Clear()
        Me.qcmbCobra.AddItem("", " ")
        Me.qcmbCobra.AddItem("Yes", "Y")
        Me.qcmbCobra.AddItem("No", "N")
        Me.qcmbCobra.SelectedIndex = 0
        Me.qcmbOther.Clear()
        Me.qcmbOther.AddItem("", " ")
        Me.qcmbOther.AddItem("Yes", "Y")
        Me.qcmbOther.AddItem("No", "N")
        Me.qcmbOther.SelectedIndex = 0
        Me.qcmbActive.Clear()
        ' Index 0 is set below, so the Active filter starts out as "Both" and sends "B" unless the
        ' user changes it.
        Me.qcmbActive.AddItem("Both", "B")
        Me.qcmbActive.AddItem("Active", "A")
        Me.qcmbActive.AddItem("Inactive", "I")
        Me.qcmbActive.AddItem("Inactive 'Future'", "F")
        Me.qcmbActive.AddItem("Inactive 'Drop'", "D")
        Me.qcmbActive.SelectedIndex = 0
        Me.qcmbDependentCodeInclude.Clear()
        Me.qcmbDependentCodeInclude.AddItem("Include", "I")
        Me.qcmbDependentCodeInclude.AddItem("Exclude", "X")
        Me.qcmbDependentCodeInclude.SelectedIndex = 0
        Me.qcmbComments.Clear()
        Me.qcmbComments.AddItem("", " ")
        Me.qcmbComments.AddItem("Yes", "Y")
        Me.qcmbComments.AddItem("No", "N")
        Me.qcmbComments.SelectedIndex = 0
        Me.qcmbPrintAddressPhone.Clear()
        Me.qcmbPrintAddressPhone.AddItem("", " ")
        Me.qcmbPrintAddressPhone.AddItem("Yes", "Y")
        Me.qcmbPrintAddressPhone.AddItem("No", "N")
        Me.qcmbPrintAddressPhone.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Each lookup button follows the same pattern: it opens a modeless frmMasterFileSelect for one
    ''' lookup type and gives that form the frmReport reference. Show returns at once, so this
    ''' handler does not wait for a selection.
    ''' </summary>
    Private Sub qbttnBU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        ' Substring(0, 6) raises an exception if frmReport.selTree is shorter than six characters.
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub
    Private Sub qbttnRC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnRC.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub
    Private Sub qbttnBenefitStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPlanCode.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub
    Private Sub qbttnLevelCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnLevelCode.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub

    Private Sub qbttnPlanRange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPlanRange.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub

    Private Sub qbttnDependentCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnDependentCode.Click
        Dim objMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "dependent code", "")
        objMasterFile._frmReport = frmReport
        objMasterFile.Show()
    End Sub
    ''' <summary>
    ''' Returns month and day zero-padded to two digits, followed by the year. For example, month 3
    ''' and day 5 become "0305" and then the year digits.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String

        Dim strMonth As String = ""
        If myDate.Month.ToString.Length < 2 Then
            strMonth = strMonth & "0" & myDate.Month.ToString
        Else
            strMonth = strMonth & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            strMonth = strMonth & "0" & myDate.Day.ToString
        Else
            strMonth = strMonth & myDate.Day.ToString
        End If
        ' The year is not padded, so a year below 1000 gives a result shorter than eight
        ' characters.
        strMonth = strMonth & myDate.Year.ToString

        Return strMonth
    End Function
    ''' <summary>
    ''' Builds the payload positionally, so the receiver depends on this exact order and these
    ''' widths. The requested widths add up to 218 characters before the SSN entries. Inserting or
    ''' resizing a field shifts every field after it.
    ''' </summary>
    Private Function GetData() As String

        Dim sData As New StringBuilder(4000)
        With sData
            ' The title occupies positions 0–29 and the two sort codes 30–31. The five bargaining
            ' units (2 characters each) follow at 32, the report codes at 42 and the benefit
            ' statuses at 52. The plan/level pairs (4 characters each) start at 62, and the plan
            ' range starts at 102.
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBxRpTitle.Text, 30, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbBxSort.ListItemTag(frmReport.BM0220.qcmbBxSort.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbBxDependentSort.ListItemTag(frmReport.BM0220.qcmbBxDependentSort.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBU1.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBU2.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBU3.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBU4.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBU5.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtRC1.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtRC2.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtRC3.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtRC4.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtRC5.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBenefitStatus1.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBenefitStatus2.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBenefitStatus3.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBenefitStatus4.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtBenefitStatus5.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlan1.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtLevel1.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlan2.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtLevel2.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlan3.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtLevel3.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlan4.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtLevel4.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlan5.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtLevel5.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlanFrom.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtPlanTo.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtVendor1.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtVendor2.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtVendor3.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtVendor4.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtVendor5.Text, 6, " ", True))

            ' The plan date is converted by getCCYYMMDDStringFromDate and fitted to 8 characters
            ' at offset 140, just after the five 6-character vendor codes that start at 110.
            .Append(GetFixedLengthString(getCCYYMMDDStringFromDate(frmReport.BM0220.qdtpPlanDate.Value), 8, " ", True))

            ' Fixed blank filler keeps the following fields at their offsets. The Section 125,
            ' COBRA and other flags land at 150–152.
            .Append(Space(2))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbSection125.ListItemTag(frmReport.BM0220.qcmbSection125.SelectedIndex).ToString, 1, " ", True))
            ' Only the COBRA combo is forced back to its first (blank) item when nothing is
            ' selected. This gives the tag lookup on the next line a valid index.
            If frmReport.BM0220.qcmbCobra.SelectedIndex = -1 Then
                frmReport.BM0220.qcmbCobra.SelectedIndex = 0
            End If
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbCobra.ListItemTag(frmReport.BM0220.qcmbCobra.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbOther.ListItemTag(frmReport.BM0220.qcmbOther.SelectedIndex).ToString, 1, " ", True))
            ' The 8-space gaps on either side of the 2-character M flag place it at 161 and the D
            ' flag at 171.
            .Append(Space(8))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtMFlag.Text, 2, " ", True))
            .Append(Space(8))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDFlag.Text, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbActive.ListItemTag(frmReport.BM0220.qcmbActive.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtbAge.Text, 2, " ", True))
            .Append(GetFixedLengthString(getCCYYMMDDStringFromDate(frmReport.BM0220.qdateBirthStart.Value), 8, " ", True))

            .Append(Space(2))

            .Append(GetFixedLengthString(getCCYYMMDDStringFromDate(frmReport.BM0220.qdateBirthEnd.Value), 8, " ", True))

            .Append(Space(2))

            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode1.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode2.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode3.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode4.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode5.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode6.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode7.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode8.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode9.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qtxtDependentCode10.Text, 2, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbDependentCodeInclude.ListItemTag(frmReport.BM0220.qcmbDependentCodeInclude.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbComments.ListItemTag(frmReport.BM0220.qcmbComments.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(frmReport.BM0220.qcmbPrintAddressPhone.ListItemTag(frmReport.BM0220.qcmbPrintAddressPhone.SelectedIndex).ToString, 1, " ", True))

            ' Every control on the SSN tab adds 9 characters, in the order of the Controls
            ' collection, whatever kind of control it is. For example, three controls make the
            ' payload 218 + 27 = 245 characters at the requested widths.
            For Each ctrl As Control In frmReport.BM0220.tabSSN.Controls
                .Append(GetFixedLengthString(ctrl.Text, 9, " ", True))
            Next

        End With
        Return sData.ToString

    End Function

    ''' <summary>
    ''' Shared, so it reads the live instance through frmReport.BM0220 rather than Me. The result
    ''' goes back through the ByRef parameter instead of a return value.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sIFX As String = "00"
        ' PadLeft only pads and never truncates. A value longer than its width makes the header
        ' longer and moves the payload's start.
        Dim sDI As String = UserDiNo.PadLeft(3, "0")
        Dim sYear As String = UserYear.PadLeft(4, "0")
        Dim sSite As String = UserSite.PadLeft(4, "0")
        Dim sEid As String = "bm0220st.!pjsch.!pact         "
        Dim sData As String = frmReport.BM0220.GetData
        ' When every value fits its width, the header is 2 + 3 + 4 + 4 characters, then 37 spaces,
        ' then the 30-character literal, so the payload begins at offset 80.
        msgSend = sIFX & sDI & sYear & sSite & Space(37) & sEid & sData
    End Sub

    ''' <summary>
    ''' A single handler covers the age, bargaining-unit and report-code boxes. Backspace passes
    ''' through unchanged, and any other character outside 0–9 has its KeyChar replaced.
    ''' </summary>
    Private Sub qtbAge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbAge.KeyPress, _
         qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress, _
    qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress
        ' check for a key press...allow BackSpace
        If Not e.KeyChar = Microsoft.VisualBasic.ChrW(8) Then
            ' check for a numeric value
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = ""
            End If
        End If

    End Sub
    ''' <summary>
    ''' Clears only the tab that is currently selected: index 0 is the report selections and index 1
    ''' is the SSN list. Any other index leaves everything as it is.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlReports.SelectedIndex
            Case 0
                Call ClearControls(tabReportSelections)
            Case 1
                Call ClearControls(tabSSN)
        End Select
    End Sub
End Class
