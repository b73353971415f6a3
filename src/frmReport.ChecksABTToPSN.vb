Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Preset helpers"

    ''' <summary>
    ''' Stages every entry of a panel as a bulk tag named after its control: text boxes by text,
    ''' combos by list position, check boxes and radio buttons by Checked, date pickers by the
    ''' date shown, grid cells that can be edited by value. Group boxes, tab pages and panels are
    ''' walked through; an embedded code selector (a UserControl) prefixes its children's tags
    ''' with its own name, so two selectors never share a tag. RetrievePanelTags reads the same
    ''' names back.
    ''' </summary>
    Private Sub AddPanelTags(ByVal parent As Control, ByVal prefix As String)
        For Each ctl As Control In parent.Controls
            Dim tag As String = prefix & ctl.Name
            If TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
                Preset.AddBulkTagValue(tag, CType(ctl, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen.ToString, False)
            ElseIf TypeOf ctl Is DateTimePicker Then
                Preset.AddBulkTagValue(tag, CType(ctl, DateTimePicker).Value.ToString, False)
            ElseIf TypeOf ctl Is CheckBox Then
                Preset.AddBulkTagValue(tag, CType(ctl, CheckBox).Checked.ToString, False)
            ElseIf TypeOf ctl Is RadioButton Then
                Preset.AddBulkTagValue(tag, CType(ctl, RadioButton).Checked.ToString, False)
            ElseIf TypeOf ctl Is ComboBox Then
                Preset.AddBulkTagValue(tag, CType(ctl, ComboBox).SelectedIndex.ToString, False)
            ElseIf TypeOf ctl Is TextBoxBase Then
                Preset.AddBulkTagValue(tag, ctl.Text, False)
            ElseIf TypeOf ctl Is DataGridView Then
                Dim grd As DataGridView = CType(ctl, DataGridView)
                For r As Integer = 0 To grd.Rows.Count - 1
                    For c As Integer = 0 To grd.Columns.Count - 1
                        If Not grd.Columns(c).ReadOnly AndAlso Not grd.Rows(r).IsNewRow Then
                            Preset.AddBulkTagValue(tag & "_" & r & "_" & c, Convert.ToString(grd.Rows(r).Cells(c).Value), False)
                        End If
                    Next
                Next
            ElseIf TypeOf ctl Is UserControl Then
                AddPanelTags(ctl, tag & "_")
            ElseIf ctl.HasChildren Then
                AddPanelTags(ctl, prefix)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts back the tags AddPanelTags staged, after GetBulkTags has read the preset. A tag that
    ''' is missing or does not convert leaves its control as it is.
    ''' </summary>
    Private Sub RetrievePanelTags(ByVal parent As Control, ByVal prefix As String)
        For Each ctl As Control In parent.Controls
            Dim tag As String = prefix & ctl.Name
            Dim value As String = Preset.BulkTagsValue(tag, Nothing)
            Try
                If TypeOf ctl Is DataGridView Then
                    Dim grd As DataGridView = CType(ctl, DataGridView)
                    For r As Integer = 0 To grd.Rows.Count - 1
                        For c As Integer = 0 To grd.Columns.Count - 1
                            value = Preset.BulkTagsValue(tag & "_" & r & "_" & c, Nothing)
                            If value IsNot Nothing AndAlso Not grd.Columns(c).ReadOnly Then
                                If TypeOf grd.Columns(c) Is DataGridViewCheckBoxColumn Then
                                    grd.Rows(r).Cells(c).Value = CBool(value)
                                Else
                                    grd.Rows(r).Cells(c).Value = value
                                End If
                            End If
                        Next
                    Next
                ElseIf TypeOf ctl Is UserControl Then
                    RetrievePanelTags(ctl, tag & "_")
                ElseIf value Is Nothing Then
                    If ctl.HasChildren AndAlso Not TypeOf ctl Is DateTimePicker Then RetrievePanelTags(ctl, prefix)
                ElseIf TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
                    CType(ctl, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).DateOnScreen = CDate(value)
                ElseIf TypeOf ctl Is DateTimePicker Then
                    CType(ctl, DateTimePicker).Value = CDate(value)
                ElseIf TypeOf ctl Is CheckBox Then
                    CType(ctl, CheckBox).Checked = CBool(value)
                ElseIf TypeOf ctl Is RadioButton Then
                    CType(ctl, RadioButton).Checked = CBool(value)
                ElseIf TypeOf ctl Is ComboBox Then
                    CType(ctl, ComboBox).SelectedIndex = CInt(value)
                ElseIf TypeOf ctl Is TextBoxBase Then
                    ctl.Text = value
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' True when none of the text boxes prefix & first .. prefix & last, looked up anywhere in the
    ''' panel, holds an entry (dashes of a mask are ignored).
    ''' </summary>
    Private Function AllBlank(ByVal panel As Control, ByVal prefix As String, ByVal first As Integer, ByVal last As Integer) As Boolean
        For i As Integer = first To last
            Dim found() As Control = panel.Controls.Find(prefix & i.ToString, True)
            If found.Length > 0 AndAlso found(0).Text.Replace("-", "").Trim <> "" Then Return False
        Next
        Return True
    End Function

#End Region

#Region "ABT checks"

    ''' <summary>ABT400: returns True when the start date is after the end date.</summary>
    Private Function CheckDate() As Boolean
        With UcABT4001
            If .qdtpStartDate.Value.Date > .qdtpEndDate.Value.Date Then
                .qdtpStartDate.Focus()
                DisplayMsg("Start date may not be greater than End date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT400: returns True when one of the reporting options is not chosen.</summary>
    Private Function CheckCmbBox400() As Boolean
        With UcABT4001
            For Each cmb As ComboBox In New ComboBox() {.qcmbBxReport, .qcmbBxDetail, .qcmbBxSort, .qcmbBxShowAc}
                If cmb.SelectedIndex < 0 Then
                    cmb.Focus()
                    DisplayMsg("Please select all reporting options.")
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>ABT400 by leave group: returns True when no roll code is chosen ("Select One ...").</summary>
    Private Function CheckRollCode() As Boolean
        If UcABT4001.qcmbBxRollCode.SelectedIndex <= 0 Then
            UcABT4001.qcmbBxRollCode.Focus()
            DisplayMsg("Roll code is required.")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ABT400 (by leave group) and ABT920: returns True when Include or Exclude is chosen with no
    ''' leave group entered, or when an entered leave group is not one of the district's.
    ''' </summary>
    Private Function CheckLvGpCode() As Boolean
        Dim panel As Control = CType(IIf(selTree = "abt920", ABT920, UcABT4001), Control)
        Dim rdAll As RadioButton = CType(panel.Controls.Find("qrdBttnAll", True)(0), RadioButton)
        If rdAll.Checked Then Return False
        If AllBlank(panel, "qtxtBx", 0, 19) Then
            panel.Controls.Find("qtxtBx0", True)(0).Focus()
            DisplayMsg("At least one Leave Group must be entered.")
            Return True
        End If
        For i As Integer = 0 To 19
            Dim txt As Control = panel.Controls.Find("qtxtBx" & i.ToString, True)(0)
            Dim code As String = txt.Text.Trim.ToUpper
            If code <> "" Then
                If IsNumeric(code) Then code = code.PadLeft(2, "0"c)
                Dim found As Boolean = False
                For Each pair As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._LvCodeDictionary
                    Dim lvg As TELTANORSystem.Databases.PERPAY.M_ABT_LV_GROUP = CType(pair.Value, TELTANORSystem.Databases.PERPAY.M_ABT_LV_GROUP)
                    If lvg.LvgDiNo = UserDiNo AndAlso lvg.LvgCode.Trim = code Then
                        found = True
                        Exit For
                    End If
                Next
                If Not found Then
                    txt.Focus()
                    DisplayMsg("Invalid Leave Group: " & code)
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>ABT400 by accrual schedule: returns True when no schedule code is chosen.</summary>
    Private Function CheckSdlCode() As Boolean
        If UcABT4001.qcmbBxSdlCode.SelectedIndex <= 0 Then
            UcABT4001.qcmbBxSdlCode.Focus()
            DisplayMsg("Schedule code is required.")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ABT400 by accrual schedule: returns True when the chosen month is not set on the
    ''' schedule (the panel's AcSchCheck shows the message).
    ''' </summary>
    Private Function CheckAcSch() As Boolean
        If UcABT4001.AcSchCheck() Then
            UcABT4001.qcmbBxMonthA.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>ABT920: returns True when one of the reporting options is not chosen.</summary>
    Private Function CheckCmbBox920() As Boolean
        With ABT920
            For Each cmb As ComboBox In New ComboBox() {.qcmbBxReport, .qcmbBxDetail, .qcmbBxSort}
                If cmb.SelectedIndex < 0 Then
                    cmb.Focus()
                    DisplayMsg("Please select all reporting options.")
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>ABT920: returns True when no reset code (M, E or B) is chosen.</summary>
    Private Function CheckResetCode() As Boolean
        With ABT920
            If Not .qrdBttnResetCodeM.Checked AndAlso Not .qrdBttnResetCodeE.Checked AndAlso Not .qrdBttnResetCodeB.Checked Then
                .qrdBttnResetCodeM.Focus()
                DisplayMsg("Reset code is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT920: returns True when the reset-thru or control date is not entered.</summary>
    Private Function CheckDate920() As Boolean
        With ABT920
            If isZeroDate(.qdtpResetDate.DateOnScreen) Then
                .qdtpResetDate.Focus()
                DisplayMsg("Reset thru date is required.")
                Return True
            End If
            If isZeroDate(.qdtpControlDate.DateOnScreen) Then
                .qdtpControlDate.Focus()
                DisplayMsg("Control date is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' ABT910: returns True when neither Yes nor No is chosen for Convert Balance. The message is
    ''' kept in errorMsg, which the panel's radio buttons clear once one is chosen.
    ''' </summary>
    Private Function CheckConvertBal() As Boolean
        If Not ABT910.qrdBttnN.Checked AndAlso Not ABT910.qrdBttnY.Checked Then
            errorMsg = "Please select Convert Balance"
            DisplayMsg(errorMsg)
            Return True
        End If
        Return False
    End Function

    ''' <summary>ABT910: returns True when a leave group is not chosen, or both are the same.</summary>
    Private Function CheckLvGp() As Boolean
        With ABT910
            If .qcmbBxCurrent.SelectedIndex <= 0 Then
                .qcmbBxCurrent.Focus()
                DisplayMsg("Please select Current Leave Group")
                Return True
            End If
            If .qcmbBxNew.SelectedIndex <= 0 Then
                .qcmbBxNew.Focus()
                DisplayMsg("Please select New Leave Group")
                Return True
            End If
            If .qcmbBxCurrent.SelectedItem.ToString.Substring(0, 2) = .qcmbBxNew.SelectedItem.ToString.Substring(0, 2) Then
                .qcmbBxNew.Focus()
                DisplayMsg("Current and New Leave Group must be different")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' ABT910: returns True when no bucket is mapped, or when one current bucket is mapped to
    ''' two new buckets.
    ''' </summary>
    Private Function CheckMap() As Boolean
        If AllBlank(ABT910, "qtxtBxMap", 0, 9) Then
            ABT910.qtxtBxMap0.Focus()
            DisplayMsg("Please map at least one bucket")
            Return True
        End If
        Dim used As New List(Of String)
        For i As Integer = 0 To 9
            Dim txt As Control = ABT910.Controls.Find("qtxtBxMap" & i.ToString, True)(0)
            Dim bucket As String = txt.Text.Trim.PadLeft(2, "0"c)
            If txt.Text.Trim <> "" Then
                If used.Contains(bucket) Then
                    txt.Focus()
                    DisplayMsg("Current bucket " & bucket & " is mapped more than once")
                    Return True
                End If
                used.Add(bucket)
            End If
        Next
        Return False
    End Function

    ''' <summary>ABT910: returns True when the accrual date range is out of order.</summary>
    Private Function CheckABT910() As Boolean
        With ABT910
            If Not isZeroDate(.qdateStart.DateOnScreen) AndAlso Not isZeroDate(.qdateEnd.DateOnScreen) AndAlso
               .qdateStart.DateOnScreen < .qdateEnd.DateOnScreen Then
                .qdateStart.Focus()
                DisplayMsg("Date Start may not be before Date End.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT500: returns True when a cutoff date is missing or the dates are out of order.</summary>
    Private Function CheckABT500() As Boolean
        With ABT500
            If isZeroDate(.qdateDateFrom.DateOnScreen) Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                Return True
            End If
            If isZeroDate(.qdateDateTo.DateOnScreen) Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                Return True
            End If
            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT650: returns True when the file mnemonic or every history file is missing.</summary>
    Private Function CheckABT650() As Boolean
        With ABT650
            If .qtxtFileMnemonic.Text.Trim = "" Then
                .qtxtFileMnemonic.Focus()
                DisplayMsg("File Mnemonic is required.")
                Return True
            End If
            If AllBlank(ABT650, "qtxtHistory", 1, 10) Then
                .qtxtHistory1.Focus()
                DisplayMsg("At least one History File must be entered.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT660: returns True when a date of the range is missing or they are out of order.</summary>
    Private Function CheckABT660() As Boolean
        With ABT660
            If isZeroDate(.qdateDateFrom.DateOnScreen) Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                Return True
            End If
            If isZeroDate(.qdateDateTo.DateOnScreen) Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                Return True
            End If
            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABT990: returns True when no district is chosen or the posting dates are out of order.</summary>
    Private Function CheckABT990() As Boolean
        With ABT990
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return True
            End If
            If Not isZeroDate(.qdateStart.DateOnScreen) AndAlso Not isZeroDate(.qdateEnd.DateOnScreen) AndAlso
               .qdateStart.DateOnScreen > .qdateEnd.DateOnScreen Then
                .qdateStart.Focus()
                DisplayMsg("Posting Start Date may not be greater than Posting End Date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABTI10: returns True when the control date is missing or the fiscal year is not a year.</summary>
    Private Function CheckABTI10() As Boolean
        With ABTI10
            If isZeroDate(.qdateControlDate.DateOnScreen) Then
                .qdateControlDate.Focus()
                DisplayMsg("Control Date is required.")
                Return True
            End If
            If .qtxtFY.Text.Trim <> "" AndAlso (Not IsNumeric(.qtxtFY.Text.Trim) OrElse (.qtxtFY.Text.Trim.Length <> 2 AndAlso .qtxtFY.Text.Trim.Length <> 4)) Then
                .qtxtFY.Focus()
                DisplayMsg("Position Control - FY is invalid.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>ABTI20: returns True when no data file is named.</summary>
    Private Function CheckABTI20() As Boolean
        With ABTI20
            If .qtxtDataFile.Text.Trim = "" Then
                .qtxtDataFile.Focus()
                DisplayMsg("Data file to Upload is required.")
                Return True
            End If
        End With
        Return False
    End Function

#End Region

#Region "ACA, APY, BEN and BM checks"

    ''' <summary>
    ''' Benefits panels: returns True at the first SSN on the Select Employees tab (mskSSN1 ..
    ''' mskSSN20) that ValidSSN rejects; that tab is shown and the entry focused.
    ''' </summary>
    Private Function CheckBMSSN(ByVal panel As Control) As Boolean
        For i As Integer = 1 To 20
            Dim found() As Control = panel.Controls.Find("mskSSN" & i.ToString, True)
            If found.Length > 0 AndAlso found(0).Text.Replace("-", "").Trim <> "" Then
                booFoundSSN = False
                If Not ValidSSN(_MySocketProxy, found(0).Text) Then
                    Dim tabs() As Control = panel.Controls.Find("tabctrlReports", True)
                    If tabs.Length > 0 AndAlso TypeOf found(0).Parent Is TabPage Then CType(tabs(0), TabControl).SelectedTab = CType(found(0).Parent, TabPage)
                    DisplayMsg("Invalid SSN entered.")
                    found(0).Focus()
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Benefits panels: returns True when a plan level (qtxtLevel1..5) has no plan code
    ''' (qtxtPlan1..5), a Plan/Level pair is repeated, or the plan range runs backwards.
    ''' </summary>
    Private Function CheckPlanLevels(ByVal panel As Control) As Boolean
        Dim pairs As New List(Of String)
        For i As Integer = 1 To 5
            Dim plan As Control = panel.Controls.Find("qtxtPlan" & i.ToString, True)(0)
            Dim level As Control = panel.Controls.Find("qtxtLevel" & i.ToString, True)(0)
            If level.Text.Trim <> "" AndAlso plan.Text.Trim = "" Then
                DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                level.Focus()
                Return True
            End If
            Dim pair As String = plan.Text.PadRight(4, " "c) & level.Text.PadRight(4, " "c)
            If pair.Trim <> "" Then
                If pairs.Contains(pair) Then
                    DisplayMsg("Plan/Level combination may not be duplicated")
                    plan.Focus()
                    Return True
                End If
                pairs.Add(pair)
            End If
        Next
        Dim planFrom As Control = panel.Controls.Find("qtxtPlanFrom", True)(0)
        Dim planTo As Control = panel.Controls.Find("qtxtPlanTo", True)(0)
        If planFrom.Text.Trim <> "" AndAlso planTo.Text.Trim <> "" AndAlso
           String.Compare(planFrom.Text.Trim, planTo.Text.Trim, StringComparison.OrdinalIgnoreCase) > 0 Then
            DisplayMsg("Plan Range To may not be less than Plan Range From.")
            planTo.Focus()
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ACA100: returns True when the entries pass (tested with Not). Both dates are required and
    ''' in order, and at least one report of the grid must be checked.
    ''' </summary>
    Private Function CheckACA100() As Boolean
        With ACA100
            If isZeroDate(.qdateDateFrom.DateOnScreen) Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                Return False
            End If
            If isZeroDate(.qdateDateTo.DateOnScreen) Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                Return False
            End If
            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return False
            End If
            For r As Integer = 0 To .qgrdReport.Rows.Count - 1
                If .qgrdReport.Item(2, r).Value IsNot Nothing AndAlso CBool(.qgrdReport.Item(2, r).Value) Then Return True
            Next
            .qgrdReport.Focus()
            DisplayMsg("At least one report must be selected.")
        End With
        Return False
    End Function

    ''' <summary>
    ''' ACA200: returns True when the entries pass (tested with Not). A district is required, and
    ''' no major class or sub-class range may run backwards.
    ''' </summary>
    Private Function CheckACA200() As Boolean
        With ACA200
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return False
            End If
            For i As Integer = 1 To 10
                For Each names As String() In New String()() {New String() {"qtxtClassFrom", "qtxtClassTo"}, New String() {"qtxtSubFromCol", "qtxtSubToCol"}}
                    Dim rangeFrom As Control = .Controls.Find(names(0) & i.ToString, True)(0)
                    Dim rangeTo As Control = .Controls.Find(names(1) & i.ToString, True)(0)
                    If rangeFrom.Text.Trim <> "" AndAlso rangeTo.Text.Trim <> "" AndAlso
                       String.Compare(rangeFrom.Text.Trim, rangeTo.Text.Trim, StringComparison.OrdinalIgnoreCase) > 0 Then
                        rangeTo.Focus()
                        DisplayMsg("Range To may not be less than Range From.")
                        Return False
                    End If
                Next
            Next
        End With
        Return True
    End Function

    ''' <summary>APY330/APY331: returns True when the posting date or the recon file is missing.</summary>
    Private Function CheckAPY330() As Boolean
        With APY330
            If isZeroDate(.qdatePostingDate.DateOnScreen) Then
                .qdatePostingDate.Focus()
                DisplayMsg("Posting Date is required.")
                Return True
            End If
            If .qtxtBxFile.Text.Trim = "" Then
                .qtxtBxFile.Focus()
                DisplayMsg("Recon File Name is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>BEN310: returns True when the benefit or post date is missing.</summary>
    Private Function CheckBEN310() As Boolean
        With BEN310
            If isZeroDate(.qdtpBenefitDate.DateOnScreen) Then
                .qdtpBenefitDate.Focus()
                DisplayMsg("Benefit Date is required.")
                Return True
            End If
            If isZeroDate(.qdtpPostDate.DateOnScreen) Then
                .qdtpPostDate.Focus()
                DisplayMsg("Post Date is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' BENSUB: returns True when no payroll is chosen (year, payroll name, pay date), when no
    ''' report is selected, when the name range runs backwards or an SSN is invalid.
    ''' </summary>
    Private Function CheckBensub() As Boolean
        With BENSUB
            If .qtxtBxYr.Text.Trim = "" Then
                .qtbCntrlPaySub1.SelectedIndex = 0
                .qtxtBxYr.Focus()
                DisplayMsg("Year is required.")
                Return True
            End If
            If .qcmbBxPayName.SelectedIndex <= 0 Then
                .qtbCntrlPaySub1.SelectedIndex = 0
                .qcmbBxPayName.Focus()
                DisplayMsg("Payroll Name is required.")
                Return True
            End If
            If isZeroDate(.qdtpPayDate.DateOnScreen) Then
                .qtbCntrlPaySub1.SelectedIndex = 0
                .qdtpPayDate.Focus()
                DisplayMsg("Pay Date is required.")
                Return True
            End If
            If Not .qchkPAY600.Checked AndAlso Not .qchkPAY610.Checked AndAlso Not .qchkPAY620.Checked AndAlso Not .qchkPAY320.Checked Then
                .qtbCntrlPaySub1.SelectedIndex = 0
                .qchkPAY600.Focus()
                DisplayMsg("Select at least one report.")
                Return True
            End If
            If .qtxtBoxNameFrom.Text.Trim <> "" AndAlso .qtxtBoxNameTo.Text.Trim <> "" AndAlso
               String.Compare(.qtxtBoxNameFrom.Text.Trim, .qtxtBoxNameTo.Text.Trim, StringComparison.OrdinalIgnoreCase) > 0 Then
                .qtbCntrlPaySub1.SelectedIndex = 1
                .qtxtBoxNameTo.Focus()
                DisplayMsg("Last Name To may not be less than Last Name From.")
                Return True
            End If
            For i As Integer = 1 To 5
                Dim msk As Control = .Controls.Find("mskSSN" & i.ToString, True)(0)
                If msk.Text.Replace("-", "").Trim <> "" Then
                    booFoundSSN = False
                    If Not ValidSSN(_MySocketProxy, msk.Text) Then
                        .qtbCntrlPaySub1.SelectedIndex = 1
                        DisplayMsg("Invalid SSN entered.")
                        msk.Focus()
                        Return True
                    End If
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>BM0200: returns True on a backwards birth date range, or a bad plan/level entry or SSN.</summary>
    Private Function CheckBm0200() As Boolean
        With BM0200
            If Not isZeroDate(.qdateBirthStart.DateOnScreen) AndAlso Not isZeroDate(.qdateBirthEnd.DateOnScreen) AndAlso
               .qdateBirthStart.DateOnScreen > .qdateBirthEnd.DateOnScreen Then
                .tabctrlReports.SelectedIndex = 0
                .qdateBirthEnd.Focus()
                DisplayMsg("Date of Birth From must preceed Date of Birth To.")
                Return True
            End If
        End With
        Return CheckPlanLevels(BM0200) OrElse CheckBMSSN(BM0200)
    End Function

    ''' <summary>BM0210: returns True on a bad plan/level entry or SSN.</summary>
    Private Function CheckBm0210() As Boolean
        Return CheckPlanLevels(BM0210) OrElse CheckBMSSN(BM0210)
    End Function

    ''' <summary>
    ''' BMI010: returns True when the invoice date or the start month/year is missing or a month
    ''' is not 1 to 12, or on a bad plan/level entry or SSN.
    ''' </summary>
    Private Function Checkbmi010() As Boolean
        With BMI010
            If isZeroDate(.qdateBirthStart.DateOnScreen) Then
                .tabctrlReports.SelectedIndex = 0
                .qdateBirthStart.Focus()
                DisplayMsg("Invoice Date is required.")
                Return True
            End If
            If Not IsNumeric(.qtbMonthYear1.Text.Trim) OrElse Val(.qtbMonthYear1.Text) < 1 OrElse Val(.qtbMonthYear1.Text) > 12 Then
                .tabctrlReports.SelectedIndex = 0
                .qtbMonthYear1.Focus()
                DisplayMsg("Start Month must be 1 to 12.")
                Return True
            End If
            If Not IsNumeric(.qtbMonthYear2.Text.Trim) Then
                .tabctrlReports.SelectedIndex = 0
                .qtbMonthYear2.Focus()
                DisplayMsg("Start Year is required.")
                Return True
            End If
            If .qtbMonthYear3.Text.Trim <> "" AndAlso (Not IsNumeric(.qtbMonthYear3.Text.Trim) OrElse Val(.qtbMonthYear3.Text) < 1 OrElse Val(.qtbMonthYear3.Text) > 12) Then
                .tabctrlReports.SelectedIndex = 0
                .qtbMonthYear3.Focus()
                DisplayMsg("End Month must be 1 to 12.")
                Return True
            End If
        End With
        Return CheckPlanLevels(BMI010) OrElse CheckBMSSN(BMI010)
    End Function

    ''' <summary>BMI020: returns True when a create run has no credit account, or on an invalid SSN.</summary>
    Private Function CheckBMI020() As Boolean
        With BMI020
            If .qcbReportOnly.SelectedIndex > 0 AndAlso .qacCreditAccount.ClipText.Trim = "" Then
                .tabctrlReports.SelectedIndex = 0
                .qacCreditAccount.Focus()
                DisplayMsg("Credit Account is required.")
                Return True
            End If
        End With
        Return CheckBMSSN(BMI020)
    End Function

    ''' <summary>BMI100: returns True on a bad plan/level entry.</summary>
    Private Function CheckBmi100() As Boolean
        Return CheckPlanLevels(BMI100)
    End Function

#End Region

#Region "ABT, ACA, APY, BEN and BM presets"

    ''' <summary>Saves every ABTI10 entry under the key "ABTI10"; RetrieveABTI10 reads it back.</summary>
    Private Sub SaveABTI10()
        AddPanelTags(ABTI10, "")
        Preset.SaveBulkTags(PresetSystem, "ABTI10", "00", "0001")
    End Sub

    Private Sub RetrieveABTI10()
        If Preset.GetBulkTags(PresetSystem, "ABTI10", "00", "0001") Then RetrievePanelTags(ABTI10, "")
    End Sub

    ''' <summary>Saves every ABTI20 entry under the key "ABTI20"; RetrieveABTI20 reads it back.</summary>
    Private Sub SaveABTI20()
        AddPanelTags(ABTI20, "")
        Preset.SaveBulkTags(PresetSystem, "ABTI20", "00", "0001")
    End Sub

    Private Sub RetrieveABTI20()
        If Preset.GetBulkTags(PresetSystem, "ABTI20", "00", "0001") Then RetrievePanelTags(ABTI20, "")
    End Sub

    ''' <summary>Saves every ACA100 entry, report grid included, under the key "ACA100".</summary>
    Private Sub SaveACA100()
        AddPanelTags(ACA100, "")
        Preset.SaveBulkTags(PresetSystem, "ACA100", "00", "0001")
    End Sub

    Private Sub RetrieveACA100()
        If Preset.GetBulkTags(PresetSystem, "ACA100", "00", "0001") Then RetrievePanelTags(ACA100, "")
    End Sub

    ''' <summary>
    ''' Saves ACA200 under the tag names RetrieveACA200 reads: the title, the district code and,
    ''' for each of the ten columns, the major class range, header lines and sub-class range.
    ''' </summary>
    Private Sub SaveACA200()
        With ACA200
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            If .qcmbDistrict.SelectedIndex >= 0 Then
                Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            For i As Integer = 1 To 10
                Preset.AddBulkTagValue("MCFrom" & i.ToString, .GroupBox1.Controls("qtxtClassFrom" & i.ToString).Text, False)
                Preset.AddBulkTagValue("MCTo" & i.ToString, .GroupBox1.Controls("qtxtClassTo" & i.ToString).Text, False)
                Preset.AddBulkTagValue("HL1Col" & i.ToString, .GroupBox2.Controls("qtxtHeaderLine1Col" & i.ToString).Text, False)
                Preset.AddBulkTagValue("HL2Col" & i.ToString, .GroupBox2.Controls("qtxtHeaderLine2Col" & i.ToString).Text, False)
                Preset.AddBulkTagValue("SFCol" & i.ToString, .GroupBox2.Controls("qtxtSubFromCol" & i.ToString).Text, False)
                Preset.AddBulkTagValue("STCol" & i.ToString, .GroupBox2.Controls("qtxtSubToCol" & i.ToString).Text, False)
            Next
        End With
        Preset.SaveBulkTags(PresetSystem, "ACA200", "00", "0001")
    End Sub

    ''' <summary>
    ''' Reads the tags SaveAPY330 stores (Title, Date, File), under "APY330" or "APY331" by the
    ''' selected tree, as the save does.
    ''' </summary>
    Private Sub RetrieveAPY330()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            With APY330
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qdatePostingDate.DateOnScreen = CDate(Preset.BulkTagsValue("Date", ""))
                Catch ex As Exception
                End Try
                .qtxtBxFile.Text = Preset.BulkTagsValue("File", "")
            End With
        End If
    End Sub

    ''' <summary>Saves every BENSUB entry under the key "BENSUB"; RetrieveBensub reads it back.</summary>
    Private Sub SaveBensub()
        AddPanelTags(BENSUB, "")
        Preset.SaveBulkTags(PresetSystem, "BENSUB", "00", "0001")
    End Sub

    Private Sub RetrieveBensub()
        If Preset.GetBulkTags(PresetSystem, "BENSUB", "00", "0001") Then RetrievePanelTags(BENSUB, "")
    End Sub

    ''' <summary>Saves every BM0200 entry under the key "BM0200"; RetrieveBm0200 reads it back.</summary>
    Private Sub SaveBm0200()
        AddPanelTags(BM0200, "")
        Preset.SaveBulkTags(PresetSystem, "BM0200", "00", "0001")
    End Sub

    Private Sub RetrieveBm0200()
        If Preset.GetBulkTags(PresetSystem, "BM0200", "00", "0001") Then RetrievePanelTags(BM0200, "")
    End Sub

#End Region

#Region "CEA, CRD, DED, JH, PE, PER, PL, PP, PRT and PSN checks"

    ''' <summary>
    ''' Returns True and shows the message when a fiscal-year entry is blank or is not a two- or
    ''' four-digit year.
    ''' </summary>
    Private Function BadYear(ByVal txt As Control, ByVal label As String) As Boolean
        Dim year As String = txt.Text.Trim
        If year = "" Then
            txt.Focus()
            DisplayMsg(label & " is required.")
            Return True
        End If
        If Not IsNumeric(year) OrElse (year.Length <> 2 AndAlso year.Length <> 4) Then
            txt.Focus()
            DisplayMsg(label & " is invalid.")
            Return True
        End If
        Return False
    End Function

    ''' <summary>CEAMAS: returns True when a position is missing or both positions are the same.</summary>
    Private Function CheckCEAMAS() As Boolean
        With CEAMAS
            If .txtFromPosition.Text.Trim = "" Then
                .txtFromPosition.Focus()
                DisplayMsg("Position To Replace is required.")
                Return True
            End If
            If .txtToPosition.Text.Trim = "" Then
                .txtToPosition.Focus()
                DisplayMsg("Position To Replace With is required.")
                Return True
            End If
            If .txtFromPosition.Text.Trim = .txtToPosition.Text.Trim Then
                .txtToPosition.Focus()
                DisplayMsg("Position To Replace With may not be equal to Position To Replace.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>CRD005: returns True when a file name or the district is missing.</summary>
    Private Function CheckCRD005() As Boolean
        With CRD005
            For Each pair As KeyValuePair(Of Control, String) In New KeyValuePair(Of Control, String)() {
                    New KeyValuePair(Of Control, String)(.qtxtCredFile, "CTC Credential file"),
                    New KeyValuePair(Of Control, String)(.qtxtSSNFile, "SSN/SEID Match File"),
                    New KeyValuePair(Of Control, String)(.qtxtSubsetFile, "CTC Credential Subset File")}
                If pair.Key.Text.Trim = "" Then
                    pair.Key.Focus()
                    DisplayMsg(pair.Value & " is required.")
                    Return True
                End If
            Next
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District Number to Process is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' CRDCAI: returns True when the entries pass (tested with Not); the file's existence is
    ''' checked by Submit before this. The credential file name is required.
    ''' </summary>
    Private Function CheckCRDCAI() As Boolean
        If CRDCAI.qtxtCredFile.Text.Trim = "" Then
            CRDCAI.qtxtCredFile.Focus()
            DisplayMsg("CTC Credential file is required.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>DED580: returns True when no district is chosen or the fiscal year is bad.</summary>
    Private Function CheckDED580() As Boolean
        With DED580
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return True
            End If
            Return BadYear(.qtxtFY, "Fiscal Year")
        End With
    End Function

    ''' <summary>
    ''' Returns True and shows the message when a dollar range entry is not a number, is over
    ''' 999999.99, or when the To amount is below the From amount.
    ''' </summary>
    Private Function BadAmountRange(ByVal txtFrom As Control, ByVal txtTo As Control, ByVal label As String) As Boolean
        For Each txt As Control In New Control() {txtFrom, txtTo}
            If txt.Text.Trim <> "" AndAlso (Not IsNumeric(txt.Text.Trim) OrElse CDec(txt.Text.Trim) > 999999.99D) Then
                txt.Focus()
                DisplayMsg(label & " amount must be a number not greater than 999999.99.")
                Return True
            End If
        Next
        If txtFrom.Text.Trim <> "" AndAlso txtTo.Text.Trim <> "" AndAlso CDec(txtTo.Text.Trim) < CDec(txtFrom.Text.Trim) Then
            txtTo.Focus()
            DisplayMsg(label & " amount To may not be less than " & label & " amount From.")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' DED620: returns True when the entries pass (tested with Not). The comparison months may not
    ''' run backwards, the dollar ranges must be amounts in order, and so must the deduction
    ''' range.
    ''' </summary>
    Private Function CheckDED620() As Boolean
        With DED620
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return False
            End If
            If .qcmbYearFrom.SelectedIndex < 0 OrElse .qcmbMonthFrom.SelectedIndex < 0 OrElse
               .qcmbYearTo.SelectedIndex < 0 OrElse .qcmbMonthTo.SelectedIndex < 0 Then
                .qcmbYearFrom.Focus()
                DisplayMsg("Comparison Dates are required.")
                Return False
            End If
            If CInt(.qcmbYearTo.Text) * 100 + .qcmbMonthTo.SelectedIndex < CInt(.qcmbYearFrom.Text) * 100 + .qcmbMonthFrom.SelectedIndex Then
                .qcmbYearTo.Focus()
                DisplayMsg("Comparison Date To may not be earlier than Comparison Date From.")
                Return False
            End If
            If BadAmountRange(.qtxtEmployeeAmtFrom, .qtxtEmployeeAmtTo, "Employee") OrElse
               BadAmountRange(.qtxtEmployerAmtFrom, .qtxtEmployerAmtTo, "Employer") Then
                Return False
            End If
            If .qtxtDeductionsFrom.Text.Trim <> "" AndAlso .qtxtDeductionsTo.Text.Trim <> "" AndAlso
               String.Compare(.qtxtDeductionsFrom.Text.Trim, .qtxtDeductionsTo.Text.Trim, StringComparison.OrdinalIgnoreCase) > 0 Then
                .qtxtDeductionsTo.Focus()
                DisplayMsg("Deduction To may not be less than Deduction From")
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' DED622: returns True when the entries pass (tested with Not). Each comparison period needs
    ''' both dates in order, and the dollar ranges must be amounts in order.
    ''' </summary>
    Private Function CheckDED622() As Boolean
        With DED622
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return False
            End If
            For Each pair As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2() In New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()() {
                    New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2() {.dtpCompDate1From, .dtpCompDate1To},
                    New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2() {.dtpCompDate2From, .dtpCompDate2To}}
                If isZeroDate(pair(0).DateOnScreen) Then
                    pair(0).Focus()
                    DisplayMsg("Payroll paid From date is required.")
                    Return False
                End If
                If isZeroDate(pair(1).DateOnScreen) Then
                    pair(1).Focus()
                    DisplayMsg("Payroll paid To date is required.")
                    Return False
                End If
                If pair(1).DateOnScreen < pair(0).DateOnScreen Then
                    pair(1).Focus()
                    DisplayMsg("From date must preceed To date.")
                    Return False
                End If
            Next
            If BadAmountRange(.qtxtEmployeeAmtFrom, .qtxtEmployeeAmtTo, "Employee") OrElse
               BadAmountRange(.qtxtEmployerAmtFrom, .qtxtEmployerAmtTo, "Employer") Then
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' DED700: returns True when the entries pass (tested with Not). The number of blank lines
    ''' must be a number, the output file is required, and each group printed needs its employee
    ''' types.
    ''' </summary>
    Private Function CheckDED700() As Boolean
        With DED700
            If .qtxtNumBlank.Text.Trim <> "" AndAlso Not IsNumeric(.qtxtNumBlank.Text.Trim) Then
                .qtxtNumBlank.Focus()
                DisplayMsg("Number of Blank Lines must be numeric.")
                Return False
            End If
            If .qtxtFileName.Text.Trim = "" Then
                .qtxtFileName.Focus()
                DisplayMsg("Output File Name is required.")
                Return False
            End If
            For Each grp As Object() In New Object()() {
                    New Object() {.qcmbPrintCert, .ucCert, "Certificated"},
                    New Object() {.qcmbPrintClass, .ucClassified, "Classified"},
                    New Object() {.qcmbPrintMgt, .ucManagement, "Management"},
                    New Object() {.qcmbPrintRetiree, .ucRetiree, "Retiree"},
                    New Object() {.qcmbPrintCOBRA, .ucCobra, "COBRA"}}
                Dim cmb As ComboBox = CType(grp(0), ComboBox)
                If CStr(cmb.SelectedValue) = "Y" AndAlso String.Join("", CType(grp(1), ucMFEmpType).GetValues(True)).Trim = "" Then
                    CType(grp(1), Control).Focus()
                    DisplayMsg(CStr(grp(2)) & " Employee Types are required.")
                    Return False
                End If
            Next
        End With
        Return True
    End Function

    ''' <summary>
    ''' DEDCSB: returns True when the entries pass (tested with Not). A district is required and
    ''' at least one of the ten selections needs a voluntary deduction.
    ''' </summary>
    Private Function CheckDEDCSB() As Boolean
        With DEDCSB
            If .qcboDistrict.Text.Trim.Length < 2 Then
                .qcboDistrict.Focus()
                DisplayMsg("District is required.")
                Return False
            End If
            For intLoop As Integer = 0 To 9
                If Trim(.SelectionFields(intLoop).VolDed) <> "" Then Return True
            Next
            .qtxtVolDed.Focus()
            DisplayMsg("At least one Voluntary Deduction must be entered.")
        End With
        Return False
    End Function

    ''' <summary>
    ''' DEDCSD: returns True when the entries pass (tested with Not). Both voluntary deductions of
    ''' the change are required and must differ.
    ''' </summary>
    Private Function CheckDEDCSD() As Boolean
        With DEDCSD
            If .qtxtFrom.Text.Trim = "" Then
                .tabSelections.SelectedTab = .pageReport
                .qtxtFrom.Focus()
                DisplayMsg("Change VolDed From is required.")
                Return False
            End If
            If .qtxtTo.Text.Trim = "" Then
                .tabSelections.SelectedTab = .pageReport
                .qtxtTo.Focus()
                DisplayMsg("Change VolDed To is required.")
                Return False
            End If
            If .qtxtFrom.Text.Trim = .qtxtTo.Text.Trim Then
                .tabSelections.SelectedTab = .pageReport
                .qtxtTo.Focus()
                DisplayMsg("Change VolDed To may not be equal to Change VolDed From.")
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' JH0100: returns True when no format is chosen or it could not be read (the Send reads its
    ''' report type), the years or dates run backwards, or an SSN is invalid.
    ''' </summary>
    Private Function CheckJH0100() As Boolean
        With JH0100
            If .qcmbFormat.SelectedValue Is Nothing OrElse CStr(.qcmbFormat.SelectedValue).Trim = "" Then
                .qcmbFormat.Focus()
                DisplayMsg("Format ID is required.")
                Return True
            End If
            If ._readFormat Is Nothing Then
                .qcmbFormat.Focus()
                DisplayMsg("Format " & CStr(.qcmbFormat.SelectedValue).Trim & " could not be read.")
                Return True
            End If
            If .qtxtFromYear.Text.Trim <> "" AndAlso .qtxtToYear.Text.Trim <> "" AndAlso
               getFullYear(.qtxtToYear.Text.Trim) < getFullYear(.qtxtFromYear.Text.Trim) Then
                .qtxtToYear.Focus()
                DisplayMsg("From Year must preceed To Year.")
                Return True
            End If
            If Not isZeroDate(.qdateDateFrom.DateOnScreen) AndAlso Not isZeroDate(.qdateDateTo.DateOnScreen) AndAlso
               .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return True
            End If
            For i As Integer = 1 To 10
                Dim msk As Control = .Controls.Find("qtxtSSN" & i.ToString, True)(0)
                If msk.Text.Replace("-", "").Trim <> "" Then
                    booFoundSSN = False
                    If Not ValidSSN(_MySocketProxy, msk.Text) Then
                        msk.Focus()
                        DisplayMsg("Invalid SSN entered.")
                        Return True
                    End If
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>PE0910: returns True when the district, fiscal year or posting date is missing.</summary>
    Private Function CheckPE0910() As Boolean
        With PE0910
            If .qcmbDistrict.SelectedIndex < 0 Then
                .qcmbDistrict.Focus()
                DisplayMsg("District is required.")
                Return True
            End If
            If BadYear(.qtxtYear, "Fiscal Year") Then Return True
            If isZeroDate(.qdatePostingDate.DateOnScreen) Then
                .qdatePostingDate.Focus()
                DisplayMsg("Posting Date is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>PECLML: returns True when the fiscal year is bad or no pay code type is chosen.</summary>
    Private Function CheckPECLML() As Boolean
        With PECLML
            If BadYear(.txtFY, "Fiscal Year") Then Return True
            If .cboPayCode.SelectedIndex < 0 Then
                .cboPayCode.Focus()
                DisplayMsg("Pay Code Type is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' PER770: returns True when the entries pass (tested with Not). The week needs both dates in
    ''' order, and a mask of digits needs its mask character.
    ''' </summary>
    Private Function CheckPER770() As Boolean
        With PER770
            If isZeroDate(.qdateFrom.DateOnScreen) Then
                .qdateFrom.Focus()
                DisplayMsg("From date is required.")
                Return False
            End If
            If isZeroDate(.qdateTo.DateOnScreen) Then
                .qdateTo.Focus()
                DisplayMsg("To date is required.")
                Return False
            End If
            If .qdateTo.DateOnScreen < .qdateFrom.DateOnScreen Then
                .qdateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return False
            End If
            If .qcmbBxSsnMask.SelectedIndex > 0 AndAlso .qtxtSSNMaskChar.Text = "" Then
                .qtxtSSNMaskChar.Focus()
                DisplayMsg("SSN Mask Character is required.")
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>PERCECN: returns True when the fiscal year is bad.</summary>
    Private Function CheckPERCECN() As Boolean
        Return BadYear(PERCECN.qtxtFY, "Fiscal Year")
    End Function

    ''' <summary>PL0600: returns True when an end date of the range is missing or they are out of order.</summary>
    Private Function CheckPL0600() As Boolean
        With PL0600
            If isZeroDate(.qdateDateFrom.DateOnScreen) Then
                .qdateDateFrom.Focus()
                DisplayMsg("From date is required.")
                Return True
            End If
            If isZeroDate(.qdateDateTo.DateOnScreen) Then
                .qdateDateTo.Focus()
                DisplayMsg("To date is required.")
                Return True
            End If
            If .qdateDateTo.DateOnScreen < .qdateDateFrom.DateOnScreen Then
                .qdateDateTo.Focus()
                DisplayMsg("From date must preceed To date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' PL0620: returns True when the fiscal year or the end date cutoff is missing, or the base
    ''' payroll number is not a number.
    ''' </summary>
    Private Function CheckPL0620() As Boolean
        With PL0620
            If BadYear(.qtxtFiscalYear, "Fiscal Year") Then Return True
            If isZeroDate(.qdtpEndDate.DateOnScreen) Then
                .qdtpEndDate.Focus()
                DisplayMsg("Assignment End Date Cutoff is required.")
                Return True
            End If
            If .qtxtPayrollNumber.Text.Trim <> "" AndAlso Not IsNumeric(.qtxtPayrollNumber.Text.Trim) Then
                .qtxtPayrollNumber.Focus()
                DisplayMsg("Base Payroll # must be numeric.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>PPR901: returns True when the fiscal year or the effective date is missing.</summary>
    Private Function CheckPPR901() As Boolean
        With PPR901
            If BadYear(.qtxtFY, "Fiscal Year") Then Return True
            If isZeroDate(.qdtpEffectiveDate.DateOnScreen) Then
                .qdtpEffectiveDate.Focus()
                DisplayMsg("Effective Date is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>PPS810: returns True when the fiscal year is bad or no report type is chosen.</summary>
    Private Function CheckPPS810() As Boolean
        With PPS810
            If BadYear(.txtFiscalYear, "Fiscal Year") Then Return True
            If .cboReportType.SelectedValue Is Nothing OrElse CStr(.cboReportType.SelectedValue).Trim = "" Then
                .cboReportType.Focus()
                DisplayMsg("Report Type is required.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' PPTERM: returns True when an update run has no termination code, a date is missing, or the
    ''' termination date is before the activity date.
    ''' </summary>
    Private Function CheckPPTERM() As Boolean
        With PPTERM
            If CStr(.CboUpdate.SelectedValue) = "Y" AndAlso (.CboTermCode.SelectedValue Is Nothing OrElse CStr(.CboTermCode.SelectedValue).Trim = "") Then
                .CboTermCode.Focus()
                DisplayMsg("Termination Code is required.")
                Return True
            End If
            If isZeroDate(.DtpActivityDate.DateOnScreen) Then
                .DtpActivityDate.Focus()
                DisplayMsg("Activity date is required.")
                Return True
            End If
            If isZeroDate(.DtpTermDate.DateOnScreen) Then
                .DtpTermDate.Focus()
                DisplayMsg("Termination date is required.")
                Return True
            End If
            If .DtpTermDate.DateOnScreen < .DtpActivityDate.DateOnScreen Then
                .DtpTermDate.Focus()
                DisplayMsg("Termination date may not be before the activity date.")
                Return True
            End If
        End With
        Return False
    End Function

    ''' <summary>
    ''' PRT200/PRT300: returns True when the entries pass (tested with Not). The history dates are
    ''' required and in order, as List Files asks, and the file mnemonic is required.
    ''' </summary>
    Private Function CheckPRTSUB() As Boolean
        With PRTSUB
            If isZeroDate(.qdtpFrom.DateOnScreen) Then
                DisplayMsg("History From Date is required.")
                .qdtpFrom.Focus()
                Return False
            End If
            If isZeroDate(.qdtpTo.DateOnScreen) Then
                DisplayMsg("History To Date is required.")
                .qdtpTo.Focus()
                Return False
            End If
            If .qdtpFrom.DateOnScreen > .qdtpTo.DateOnScreen Then
                DisplayMsg("History From Date may not be greater than the To date.")
                .qdtpFrom.Focus()
                Return False
            End If
            If .qtxtFileMnemonic.Text.Trim = "" Then
                DisplayMsg("File Mnemonic is required.")
                .qtxtFileMnemonic.Focus()
                Return False
            End If
        End With
        Return True
    End Function

    ''' <summary>PSN030: returns True when one of the required entries (year, FY start date, job classification) is missing.</summary>
    Private Function CheckPSN030() As Boolean
        With PSN030
            If BadYear(.qtxtYear, "Year") Then Return True
            If isZeroDate(.qdateStartDate.DateOnScreen) Then
                .qdateStartDate.Focus()
                DisplayMsg("FY Start Date is required.")
                Return True
            End If
            If .txtJobCode.Text.Trim = "" Then
                .txtJobCode.Focus()
                DisplayMsg("Job Classification is required.")
                Return True
            End If
        End With
        Return False
    End Function

#End Region

#Region "PL, PPR and PRT presets"

    ''' <summary>Reads the tags SavePL0620 stores under "PL0620".</summary>
    Private Sub RetrievePL0620()
        If Preset.GetBulkTags(PresetSystem, "PL0620", "00", "0001") Then
            With PL0620
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("Year", "")
                .qtxtPayrollNumber.Text = Preset.BulkTagsValue("PayNum", "")
                Try
                    .qcmbRunMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                    .qcmbSequence.SelectedValue = Preset.BulkTagsValue("Seq", "")
                    .qcmbBxSsnMask.SelectedIndex = CInt(Preset.BulkTagsValue("SSN", ""))
                    .qdtpEndDate.DateOnScreen = CDate(Preset.BulkTagsValue("Date", ""))
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub

    ''' <summary>Reads the tags SavePPR901 stores under the selected tree's key.</summary>
    Private Sub RetrievePPR901()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
            With PPR901
                .qtxtFY.Text = Preset.BulkTagsValue("FY", "")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                    .qcmbSelect.SelectedValue = Preset.BulkTagsValue("Select", "")
                    .qdtpEffectiveDate.DateOnScreen = CDate(Preset.BulkTagsValue("EffDate", ""))
                Catch ex As Exception
                End Try
                Dim lstBulk As String() = New String(10) {}
                lstBulk(0) = Preset.BulkTagsValue("BU", "")
                .UcMFBargainingUnit1.SetValues(lstBulk)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Saves every PRT200/PRT300 entry, the history-file grid included, under the selected
    ''' tree's key; RetrievePRTSUB reads it back.
    ''' </summary>
    Private Sub SavePRTSUB()
        AddPanelTags(PRTSUB, "")
        Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
    End Sub

    Private Sub RetrievePRTSUB()
        If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then RetrievePanelTags(PRTSUB, "")
    End Sub

#End Region

End Class
