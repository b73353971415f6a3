Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.Databases.PERPAY

Partial Public Class ucDED620

    ''' <summary>
    ''' Both dropdown loaders must run before the default indexes are stored below, because
    ''' ClearField later restores those stored indexes. The logon-district tree ("ded620ld") locks
    ''' the district to the one preselected for the user.
    ''' </summary>
    Private Sub ucDED620_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call LoadDistrictDropdown()
        Call LoadHardCodedDropDowns()
        If frmReport.selTree = "ded620ld" Then
            Me.qcmbDistrict.Enabled = False
        End If
        ' These indexes are captured once, at load, so ClearField can return the district and year
        ' lists to their opening choices.
        intDistDef = Me.qcmbDistrict.SelectedIndex
        intYearFromDef = Me.qcmbYearFrom.SelectedIndex
        intYearToDef = Me.qcmbYearTo.SelectedIndex
    End Sub

#Region "Methods private/buttons"

    ''' <summary>
    ''' "All Districts" and every district the user may report on. The district-selection tree
    ''' (ded620sd) starts on All Districts, the logon-district tree on the user's district.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim strTemp As String
        With qcmbDistrict
            .Items.Clear()
            .Items.Add("All Districts")
            ' A district is listed when the user is allowed it, or when it is the user's own
            ' district even without permission. Entries are skipped by their "No - Name" text, so
            ' a district reached through two keys appears once.
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim SubDis As String = CType(kvp.Value, DISTRICT).No
                If IsDistrictAllowed(SubDis) Or SubDis = TELTANORClass.UserDiNo Then
                    strTemp = SubDis & " - " & CType(kvp.Value, DISTRICT).Name
                    If Not .Items.Contains(strTemp) Then
                        .Items.Add(strTemp)
                    End If
                End If
            Next

            ' The list is sorted, so All Districts is looked up by its text.
            If frmReport.selTree = "ded620sd" Then
                .SelectedIndex = .Items.IndexOf("All Districts")
            Else
                ' Any tree other than "ded620sd" selects the first entry whose text starts with
                ' the user's district number and " - ". If no entry matches, this loop makes no
                ' selection.
                For intPosInList As Int32 = 0 To .Items.Count - 1
                    If CStr(.Items(intPosInList)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = intPosInList
                        Exit For
                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' The Yes/No and subjectivity lists as DED622 has them, the twelve months, and the current
    ''' calendar year with the nine before it. Comparison starts on January of last year and
    ''' ends on the current month.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        ' Each flag carries a one-character tag, "Y" or "N", which GetData sends. Yes is the
        ' default.
        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbInclTerminated, qcmbCancelledWarr}
            Call cmb.Clear()
            Call cmb.AddItem("Yes", "Y")
            Call cmb.AddItem("No", "N")
            cmb.SelectedIndex = 0
        Next

        ' The tag, not the text, is sent: a space for a non-Section 125 deduction and "1" to "3"
        ' for the three subjectivity codes.
        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbSubj1, qcmbSubj2, qcmbSubj3, qcmbSubj4}
            Call cmb.Clear()
            Call cmb.AddItem("Not a Section 125 deduction", " ")
            Call cmb.AddItem("Reduces income subject to income tax, OASDI, and Medicare", "1")
            Call cmb.AddItem("Reduces income subject to income tax", "2")
            Call cmb.AddItem("Reduces income subject to federal income tax, OASDI, and Medicare", "3")
            cmb.SelectedIndex = 0
        Next

        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbMonthFrom, qcmbMonthTo}
            Call cmb.Clear()
            For intMonth As Integer = 1 To 12
                ' The month tags are zero-padded ("01" to "12"), so a year tag followed by a month
                ' tag always gives six characters in CCYYMM form.
                Call cmb.AddItem(MonthName(intMonth), intMonth.ToString("00"))
            Next
        Next
        qcmbMonthFrom.SelectedIndex = 0
        ' The index is zero-based, so in the seventh month index 6 selects July.
        qcmbMonthTo.SelectedIndex = Date.Today.Month - 1

        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbYearFrom, qcmbYearTo}
            Call cmb.Clear()
            ' The years are added newest first. Index 0 is the current year and index 1 is the
            ' year before, which is why From is set to 1 and To to 0 below.
            For intYear As Integer = Date.Today.Year To Date.Today.Year - 9 Step -1
                Call cmb.AddItem(intYear.ToString, intYear.ToString)
            Next
        Next
        qcmbYearFrom.SelectedIndex = 1
        qcmbYearTo.SelectedIndex = 0
    End Sub

    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        ' The first six characters of the tree key name the report for the picker, so "ded620ld"
        ' and "ded620sd" both pass "ded620". The picker is handed frmReport so it can work with
        ' that form.
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "") With {._frmReport = frmReport}.Show()
    End Sub

    Private Sub qbttnDeductions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnDeductions.Click
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "deductions", "") With {._frmReport = frmReport}.Show()
    End Sub

    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "") With {._frmReport = frmReport}.Show()
    End Sub

    Private Sub qbttnPayLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayLocation.Click
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay location", "") With {._frmReport = frmReport}.Show()
    End Sub

    Private Sub qbttnPaySchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySchedule.Click
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay schedule", "") With {._frmReport = frmReport}.Show()
    End Sub

    ''' <summary>The dollar ranges take digits and a decimal point only.</summary>
    Private Sub qtxtAmounts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtEmployeeAmtFrom.KeyPress, qtxtEmployerAmtFrom.KeyPress, qtxtEmployeeAmtTo.KeyPress, qtxtEmployerAmtTo.KeyPress
        ' Backspace is let through. Any other key that is not a digit or "." is turned into
        ' ChrW(0), which discards the keystroke.
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If (CStr(e.KeyChar) < "0" Or CStr(e.KeyChar) > "9") AndAlso CStr(e.KeyChar) <> "." Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The DED620 request in the layout of DED622's: district, title, district selected ("00"
    ''' for all), the two flags, the comparison months (CCYYMM from and to), the four dollar
    ''' amounts, pay location, pay codes, bargaining units, pay schedules, subjectivities, the
    ''' twenty deductions and the deduction range.
    ''' </summary>
    Private Function GetData() As String
        ' The request is a positional record. Each Append adds one field at a fixed width, so
        ' reordering or resizing any step shifts every field after it.
        Dim strData As New System.Text.StringBuilder(4000)
        ' Values are read from the DED620 control held by frmReport, because Send is Shared and
        ' reaches this method through that instance.
        With frmReport.DED620
            strData.Append(TELTANORClass.UserDiNo)
            strData.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            If .qcmbDistrict.SelectedItem.ToString = "All Districts" Then
                strData.Append("00")
            Else
                ' District entries read "NN - Name", so the first two characters are the district
                ' number.
                strData.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            End If
            ' Thirty blank characters hold a place in the layout before the two flags.
            strData.Append(Space(30))
            strData.Append(GetFixedLengthString(.qcmbInclTerminated.ListItemTag(.qcmbInclTerminated.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(GetFixedLengthString(.qcmbCancelledWarr.ListItemTag(.qcmbCancelledWarr.SelectedIndex).ToString(), 1, " "c, True))
            ' The year tag and the month tag give the six-character from-month, for example the
            ' previous year followed by "01" at the defaults.
            strData.Append(.qcmbYearFrom.ListItemTag(.qcmbYearFrom.SelectedIndex).ToString & .qcmbMonthFrom.ListItemTag(.qcmbMonthFrom.SelectedIndex).ToString)
            strData.Append(.qcmbYearTo.ListItemTag(.qcmbYearTo.SelectedIndex).ToString & .qcmbMonthTo.ListItemTag(.qcmbMonthTo.SelectedIndex).ToString)
            For Each txt As TextBox In New TextBox() {.qtxtEmployeeAmtFrom, .qtxtEmployeeAmtTo, .qtxtEmployerAmtFrom, .qtxtEmployerAmtTo}
                ' A blank bound goes as eight spaces, so it is not confused with an amount of
                ' zero. Any other entry is fitted to eight characters with "0" as the fill.
                If Trim(txt.Text) = "" Then
                    strData.Append(Space(8))
                Else
                    strData.Append(GetFixedLengthString(txt.Text, 8, "0"c, False))
                End If
            Next
            strData.Append(GetFixedLengthString(.qtxtPayLocation1.Text, 4, " "c, True))
            For intCtr As Integer = 1 To 5
                ' Controls.Find searches nested containers too, and the first control named
                ' qtxtPayCode1 to qtxtPayCode5 supplies each 2-character code.
                strData.Append(GetFixedLengthString(.Controls.Find("qtxtPayCode" & intCtr, True)(0).Text, 2, " "c, True))
            Next
            For intCtr As Integer = 1 To 5
                strData.Append(GetFixedLengthString(.Controls.Find("qtxtBU" & intCtr, True)(0).Text, 2, " "c, True))
            Next
            For intCtr As Integer = 1 To 5
                strData.Append(GetFixedLengthString(.Controls.Find("qtxtPaySched" & intCtr, True)(0).Text, 6, " "c, True))
            Next
            For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {.qcmbSubj1, .qcmbSubj2, .qcmbSubj3, .qcmbSubj4}
                strData.Append(GetFixedLengthString(cmb.ListItemTag(cmb.SelectedIndex).ToString(), 1, " "c, True))
            Next
            ' Twenty 4-character deduction codes make an 80-character block, followed by the
            ' 4-character from and to codes of the deduction range.
            For intCtr As Integer = 1 To 20
                strData.Append(GetFixedLengthString(.Controls.Find("qtxtDeduction" & intCtr, True)(0).Text, 4, " "c, True))
            Next
            strData.Append(GetFixedLengthString(.qtxtDeductionsFrom.Text, 4, " "c, True))
            strData.Append(GetFixedLengthString(.qtxtDeductionsTo.Text, 4, " "c, True))
        End With
        Return strData.ToString
    End Function

    ''' <summary>
    ''' The message is returned through msgSend. Its header is the transaction code "00", the
    ''' district padded to 3 digits (for example "7" becomes "007"), the year padded to 4, the site
    ''' padded to 4, 37 spaces, and the 30-character program id. The body from GetData follows the
    ''' header.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim TransCode As String = "00"
        Dim strDistrict As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The id text is 21 characters and trailing spaces bring it to 30, the width this header
        ' gives it.
        Dim strPgmID As String = "ded620st.!pjsch.!pact         "
        Dim strBPrtFree As String = Space(37)

        msgSend = TransCode & strDistrict & strYear & strSite & strBPrtFree & strPgmID & frmReport.DED620.GetData()
    End Sub

    ''' <summary>
    ''' The generic clear runs first, and then each combo is set back to its load-time choice, since
    ''' clearing alone does not restore them.
    ''' </summary>
    Public Sub ClearField()
        Call modGlobal.ClearControls2(Me.Controls)
        qcmbDistrict.SelectedIndex = intDistDef
        qcmbInclTerminated.SelectedIndex = 0
        qcmbCancelledWarr.SelectedIndex = 0
        qcmbSubj1.SelectedIndex = 0
        qcmbSubj2.SelectedIndex = 0
        qcmbSubj3.SelectedIndex = 0
        qcmbSubj4.SelectedIndex = 0
        qcmbMonthFrom.SelectedIndex = 0
        ' The to-month is worked out again from today, so a form left open into a new month
        ' defaults to that month. The years still use the indexes stored at load.
        qcmbMonthTo.SelectedIndex = Date.Today.Month - 1
        qcmbYearFrom.SelectedIndex = intYearFromDef
        qcmbYearTo.SelectedIndex = intYearToDef
    End Sub

#End Region

End Class
