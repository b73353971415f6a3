' Event handlers and helpers behind a tabbed report-request control. Tab changes do most of the
' work: entering the third tab (index 2) fetches or re-retrieves the report list, and entering the
' fourth (index 3) enables option group boxes for the reports ticked in qgrdNtLstRpt. On the
' payroll tab, the year text, pay date and pay name combo together decide whether the Load and Pay
' Schedules buttons are enabled, and changing any of them empties the payroll grid's rows. The
' load functions spin on _IsSearching and _IsProcessing while pumping Windows messages, so
' whatever work GetServerData or SendPage2 starts must clear both flags or those waits never end.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.BusinessObjects
Imports TELTANORSystem.SystemHelpers
Imports TELTANORSystem.Shared

Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The bound in a VB array declaration is the upper index, so each of these arrays holds 101
    ''' slots, 0 through 100.
    ''' </summary>
    Dim arrayDisNo(100) As String
    Dim arrayDisName(100) As String
    Dim userSec As String = ""
    ''' <summary>
    ''' Polled by LoadPayNameField and LoadReportsField, which keep pumping messages until this flag
    ''' and _IsProcessing are both False.
    ''' </summary>
    Public _IsSearching As Boolean = False
    Public _IsProcessing As Boolean = False
    Dim retrieve As String = ""
    ''' <summary>
    ''' Upper limit for the loops over qgrdNtLstRpt in the tab-change handler; rows at or past it
    ''' are not examined, and each row index is also used to index rptListShown.
    ''' </summary>
    Public rowCount As Integer = 0
    ''' <summary>
    ''' When False, entering tab index 2 fetches the report list from the server; when True, the
    ''' list is refreshed through frmReport, and only if its retrieveClick flag is set.
    ''' </summary>
    Public changeThirdPage As Boolean = False
    Dim strHoldOdometer As String = ""

    ''' <summary>
    ''' The dropdowns are filled after InitializeComponent because the combo boxes do not exist
    ''' until that call has run.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadPay232Dropdowns()
        LoadPay520Dropdowns()

    End Sub

    Private Sub qtbCntrlPaySub1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbCntrlPaySub1.SelectedIndexChanged
        ' Index 2 is the report-list tab; how its list gets refreshed depends on changeThirdPage
        ' and on frmReport's flags.
        If (qtbCntrlPaySub1.SelectedIndex = 2) Then
            If changeThirdPage = False Then
                ' [from] is set to 3 before GetServerData, the same order LoadReportsField uses.
                [from] = 3
                GetServerData("")
            ElseIf changeThirdPage = True And frmReport.retrieveClick = True Then
                ' The tree selection picks which frmReport retrieve routine refreshes the list.
                If frmReport.selTree = "paysub" Then
                    frmReport.RetrievePaysub1()
                Else
                    frmReport.RetrievePayshc()
                End If
                ' Resetting the flag means a later visit to this tab does not retrieve again
                ' unless retrieveClick is set again.
                frmReport.retrieveClick = False
            End If
            ' Records the visit so the index-3 check below allows the options tab.
            tabPageSelected = 2
        End If

        If (qtbCntrlPaySub1.SelectedIndex = 3) Then

            ' Entry to the options tab is refused only when all three tests fail: tab 2 was not
            ' the last tab recorded, the tree is not "pay500", and no retrieve was clicked.
            ' Setting SelectedIndex back to 2 raises this handler again, which runs the index-2
            ' branch before control returns here.
            If tabPageSelected <> 2 And frmReport.selTree <> "pay500" And frmReport.retrieveClick = False Then
                frmReport.DisplayMsg("You must go to this page first")
                qtbCntrlPaySub1.SelectedIndex = 2
            Else
                frmReport.DisplayMsg("")
            End If


            ' For "pay500" no group box is enabled or disabled here; the other trees first disable
            ' their groups, then re-enable them per ticked report, so a group ends up enabled if
            ' any ticked row matches it.
            If frmReport.selTree <> "pay500" Then
                ' The "payshc" tree handles only the PAY510, PAY512 and PAY250 options; the other
                ' groups keep whatever state they already had.
                If frmReport.selTree = "payshc" Then
                    qgrpBxPAY510.Enabled = False
                    qcmbBx510Sort.Enabled = False
                    qcmbBx512Sort.Enabled = False
                    qcmbBx250Sort.Enabled = False
                    qcbxPrintDeduction.Enabled = False
                    qchkSuppressPPO.Enabled = False
                    selectPay510 = False
                    selectPay512 = False
                    selectPay250 = False

                    With qgrdNtLstRpt

                        For counter = 0 To rowCount - 1
                            ' The tick cell is tested for Nothing and for an empty string before
                            ' CBool, because CBool on an empty string throws.
                            If Not .Item(0, counter).Value Is Nothing AndAlso .Item(0, counter).Value.ToString <> "" AndAlso CBool(.Item(0, counter).Value) = True Then

                                ' Only the first eight characters of the shown entry are searched,
                                ' so a report code must sit at its start. Substring(0, 8) throws
                                ' for an entry shorter than eight characters.
                                If rptListShown(counter).Substring(0, 8).Contains("PAY510") Then
                                    selectPay510 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx510Sort.Enabled = True
                                    qcmbBx512Sort.Enabled = True
                                    qcbxPrintDeduction.Enabled = True
                                    qchkSuppressPPO.Enabled = True
                                End If
                                ' PAY512 enables both sort combos but not the deduction and PPO
                                ' options, which only PAY510 turns on.
                                If rptListShown(counter).Substring(0, 8).Contains("PAY512") Then
                                    selectPay512 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx510Sort.Enabled = True
                                    qcmbBx512Sort.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY250") Then
                                    selectPay250 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx250Sort.Enabled = True
                                End If


                            End If
                        Next
                    End With
                Else
                    ' For any tree other than "pay500" and "payshc", every option group and every
                    ' select flag is reset before the scan below turns the matching ones back on.
                    ' qgrpBxPAY500 is disabled here and nothing in the loop re-enables it.
                    qgrpBxPAY500.Enabled = False
                    qgrpBxPAY510.Enabled = False
                    qcmbBx510Sort.Enabled = False
                    qcmbBx512Sort.Enabled = False
                    qcmbBx250Sort.Enabled = False
                    qcbxPrintDeduction.Enabled = False
                    qchkSuppressPPO.Enabled = False
                    qgrpBxRCA500.Enabled = False
                    qgrpBxRCA310.Enabled = False
                    qgrpBxRCA320.Enabled = False
                    qgrpBxPAY615.Enabled = False
                    qgrpBxPAY232.Enabled = False
                    qgrpBxPAY520.Enabled = False
                    qgrpBxPAY600.Enabled = False
                    qgrpBxSnapshot.Enabled = False

                    qcmbBx510Sort.Enabled = False
                    qcmbBx512Sort.Enabled = False
                    qcmbBx250Sort.Enabled = False

                    selectPay510 = False
                    selectPay512 = False
                    selectPay250 = False
                    selectRca500 = False
                    selectRca310 = False
                    selectRca320 = False
                    selectPay615 = False
                    selectPay232 = False
                    selectPay520 = False
                    selectPay600 = False
                    selectSnapshot = False

                    With qgrdNtLstRpt

                        For counter = 0 To rowCount - 1
                            If Not .Item(0, counter).Value Is Nothing AndAlso .Item(0, counter).Value.ToString <> "" AndAlso CBool(.Item(0, counter).Value) = True Then

                                If rptListShown(counter).Substring(0, 8).Contains("PAY510") Then
                                    selectPay510 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx510Sort.Enabled = True
                                    qcmbBx512Sort.Enabled = True
                                    qcbxPrintDeduction.Enabled = True
                                    qchkSuppressPPO.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY512") Then
                                    selectPay512 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx510Sort.Enabled = True
                                    qcmbBx512Sort.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY250") Then
                                    selectPay250 = True
                                    qgrpBxPAY510.Enabled = True
                                    qcmbBx250Sort.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("RCA500") Then
                                    selectRca500 = True
                                    qgrpBxRCA500.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("RCA310") Then
                                    selectRca310 = True
                                    qgrpBxRCA310.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("RCA320") Then
                                    selectRca320 = True
                                    qgrpBxRCA320.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY615") Then
                                    selectPay615 = True
                                    qgrpBxPAY615.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY232") Then
                                    selectPay232 = True
                                    qgrpBxPAY232.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY520") Then
                                    selectPay520 = True
                                    qgrpBxPAY520.Enabled = True
                                End If
                                If rptListShown(counter).Substring(0, 8).Contains("PAY600") Then
                                    selectPay600 = True
                                    qgrpBxPAY600.Enabled = True
                                End If
                                ' Rows whose first eight characters contain "Save" turn on the
                                ' snapshot options.
                                If rptListShown(counter).Substring(0, 8).Contains("Save") Then
                                    selectSnapshot = True
                                    qgrpBxSnapshot.Enabled = True
                                End If
                            End If
                        Next
                    End With

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each lookup button opens a modeless frmMasterFileSelect for one list type, passing the first
    ''' six characters of frmReport.selTree. The frmReport reference is assigned before Show, and
    ''' the handler returns at once without waiting for the form.
    ''' </summary>
    Private Sub qbttnCtrlGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnCtrlGp.Click

        Dim setListFrm As frmMasterFileSelect = _
                                New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    Private Sub qbttnPayLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayLocation.Click


        Dim setListFrm As frmMasterFileSelect = _
                            New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay location", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Dim setListFrm As frmMasterFileSelect = _
                            New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    Private Sub qbttnRetSys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRetSys.Click


        Dim setListFrm As frmMasterFileSelect = _
                                New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "ret system", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    Private Sub qbttnPayType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayType.Click

        Dim setListFrm As frmMasterFileSelect = _
                                New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay type", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    Private Sub qbttnCmnType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnCmnType.Click

        Dim setListFrm As frmMasterFileSelect = _
                                              New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "comment type", "")
        setListFrm._frmReport = frmReport

        setListFrm.Show()

    End Sub

    ''' <summary>
    ''' The SSN fields come in groups of three parts with lengths 3, 2 and 4. Focus jumps forward
    ''' once a part reaches its length; for example, typing the third digit into qtxtBxSSN1F moves
    ''' focus to qtxtBxSSN1S.
    ''' </summary>
    Private Sub qtxtBxSSN1F_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN1F.TextChanged
        If qtxtBxSSN1F.Text.Length = 3 Then
            qtxtBxSSN1S.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN1S_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN1S.TextChanged
        If qtxtBxSSN1S.Text.Length = 2 Then
            qtxtBxSSN1T.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The last part of each group hands focus to the first part of the next group.
    ''' </summary>
    Private Sub qtxtBxSSN1T_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN1T.TextChanged
        If qtxtBxSSN1T.Text.Length = 4 Then
            qtxtBxSSN2F.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN2F_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN2F.TextChanged
        If qtxtBxSSN2F.Text.Length = 3 Then
            qtxtBxSSN2S.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN2S_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN2S.TextChanged
        If qtxtBxSSN2S.Text.Length = 2 Then
            qtxtBxSSN2T.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN2T_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN2T.TextChanged
        If qtxtBxSSN2T.Text.Length = 4 Then
            qtxtBxSSN3F.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN3F_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN3F.TextChanged
        If qtxtBxSSN3F.Text.Length = 3 Then
            qtxtBxSSN3S.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN3S_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN3S.TextChanged
        If qtxtBxSSN3S.Text.Length = 2 Then
            qtxtBxSSN3T.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN3T_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN3T.TextChanged
        If qtxtBxSSN3T.Text.Length = 4 Then
            qtxtBxSSN4F.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN4F_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN4F.TextChanged
        If qtxtBxSSN4F.Text.Length = 3 Then
            qtxtBxSSN4S.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN4S_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN4S.TextChanged
        If qtxtBxSSN4S.Text.Length = 2 Then
            qtxtBxSSN4T.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN4T_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN4T.TextChanged
        If qtxtBxSSN4T.Text.Length = 4 Then
            qtxtBxSSN5F.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN5F_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN5F.TextChanged
        If qtxtBxSSN5F.Text.Length = 3 Then
            qtxtBxSSN5S.Focus()
        End If
    End Sub
    Private Sub qtxtBxSSN5S_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSSN5S.TextChanged
        If qtxtBxSSN5S.Text.Length = 2 Then
            qtxtBxSSN5T.Focus()
        End If
    End Sub
    ''' <summary>
    ''' On leaving, a serial field is left-padded with zeros to four characters, so "7" becomes
    ''' "0007". An empty field stays empty, and PadLeft never shortens text that is already longer
    ''' than four characters.
    ''' </summary>
    Private Sub qtxtBxSer615F_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSer615F.Leave
        If qtxtBxSer615F.Text.Length > 0 Then
            qtxtBxSer615F.Text = qtxtBxSer615F.Text.PadLeft(4, "0"c)
        End If
    End Sub
    Private Sub qtxtBxSer615T_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSer615T.Leave
        If qtxtBxSer615T.Text.Length > 0 Then
            qtxtBxSer615T.Text = qtxtBxSer615T.Text.PadLeft(4, "0"c)
        End If
    End Sub
    Private Sub qtxtBxSer600F_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSer600F.Leave
        If qtxtBxSer600F.Text.Length > 0 Then
            qtxtBxSer600F.Text = qtxtBxSer600F.Text.PadLeft(4, "0"c)
        End If
    End Sub
    Private Sub qtxtBxSer600T_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSer600T.Leave
        If qtxtBxSer600T.Text.Length > 0 Then
            qtxtBxSer600T.Text = qtxtBxSer600T.Text.PadLeft(4, "0"c)
        End If
    End Sub
    ''' <summary>
    ''' Clears only the inputs on the tab that is currently shown.
    ''' </summary>
    Friend Sub ClearField()
        If qtbCntrlPaySub1.SelectedIndex = 0 Then
            ' Disabled controls are left untouched, so a locked district grid keeps its data and
            ' its exclusion table.
            If qcmbBxAction.Enabled Then
                qcmbBxAction.SelectedIndex = 0
            End If
            If qgrdNtDistrict.Enabled Then
                qgrdNtDistrict.DataSource = Nothing
                dtDistrictExcl = Nothing
                qckSaveDistricts.Checked = False
            End If
        ElseIf qtbCntrlPaySub1.SelectedIndex = 1 Then
            qtxtBxYr.Focus()
            qcmbBxPayName.Items.Clear()
            ' The placeholder at index 0 is why the code elsewhere tests SelectedIndex > 0 to mean
            ' a real pay name was chosen.
            qcmbBxPayName.Items.Add("Select One ...")
            ClearControls(qgrpBxReport)
            qgrdNtPayroll.Columns.Clear()
            qgrdPaySchedules.Columns.Clear()
        ElseIf qtbCntrlPaySub1.SelectedIndex = 2 Then
            Select Case frmReport.selTree
                ' For "payslp" only the title is cleared and the report grid keeps its ticks.
                Case "payslp"
                    qtxtBxRepTitle3.Text = ""
                    Exit Sub
                Case Else
                    ClearControls(qgrpBxReport3)

                    qtxtBxRepTitle3.Focus()
                    With qgrdNtLstRpt
                        ' EndEdit commits any cell still being edited first, so an open editor
                        ' does not keep its value over the reset values written below.
                        .EndEdit()

                        For counter As Integer = 0 To .RowCount - 1

                            .Item(0, counter).Value = False
                            ' Every row is set to unticked, with "01" in column 1 and False in
                            ' column 2.
                            .Item(1, counter).Value = "01"
                            ' for prebuilt reports the second column is to maintain pre sector or pre language. 0101 0115 0316
                            ' right now we are using to indicate whether few cates are selected or all date including future dates.
                            ' future date means all dates.
                            .Item(2, counter).Value = False
                        Next
                    End With

            End Select
        ElseIf qtbCntrlPaySub1.SelectedIndex = 3 Then

            ' The options tab resets the general options, the master-file screen and every
            ' report-specific group.
            ClearControls(Me.qgrpBoxOption)
            UcMFScreens1.ClearField()
            ClearControls(qgrpBxPAY500)
            ClearControls(qgrpBxPAY510)
            ClearControls(qgrpBxRCA500)
            ClearControls(qgrpBxRCA310)
            ClearControls(qgrpBxRCA320)
            ClearControls(qgrpBxPAY615)
            ClearControls(qgrpBxPAY232)
            ClearControls(qgrpBxPAY520)
            ClearControls(qgrpBxPAY600)
            ClearControls(qgrpBxSnapshot)

        End If

    End Sub
    ''' <summary>
    ''' Only direct children of the group are visited; controls inside a nested container are not
    ''' reached.
    ''' </summary>
    Private Sub ClearControls(ByVal grpBox As System.Windows.Forms.GroupBox)
        For Each ctrl As Control In grpBox.Controls
            ' Each control gets its own Try, so a failure (for example, SelectedIndex = 0 on a
            ' combo with no items throws) skips only that control and the loop goes on.
            Try
                If TypeOf ctrl Is TELTANORTextBox Then
                    ctrl.Text = ""
                End If

                If TypeOf ctrl Is RadioButton Then
                    DirectCast(ctrl, System.Windows.Forms.RadioButton).Checked = False
                End If

                ' TypeName matches the exact type name only. Of the check boxes, only the one
                ' named qchkSuppressPPO is cleared; the others keep their state.
                If TypeName(ctrl) = "TELTANORCheckBox" Then
                    Dim chk As TELTANORCheckBox = DirectCast(ctrl, TELTANORCheckBox)
                    If chk.Name = "qchkSuppressPPO" Then
                        DirectCast(chk, System.Windows.Forms.CheckBox).Checked = False
                    End If
                End If

                If TypeOf ctrl Is TELTANORComboBox Then
                    DirectCast(ctrl, System.Windows.Forms.ComboBox).SelectedIndex = 0
                End If

                If TypeOf ctrl Is TELTANORDateTimePicker2 Then
                    DirectCast(ctrl, TELTANORDateTimePicker2).ClearDate()
                End If
            Catch ex As Exception

            End Try

        Next

    End Sub
    ''' <summary>
    ''' Sets time to 1 and calls SendPage2, then applies the same button rules as qtxtBxYr_Leave and
    ''' waits for the background flags to clear. It always returns an empty string.
    ''' </summary>
    Public Function LoadPayNameField() As String
        time = 1
        Dim sForDate As String = ""
        SendPage2(sForDate)
        If Not Trim(qtxtBxYr.Text) = "" Then
            ' #12/31/1899# is treated as meaning no pay date has been picked.
            If Not qdtpPayDate.DateOnScreen = #12/31/1899# Then
                If qcmbBxPayName.SelectedIndex > 0 Then
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnLoad.Enabled = False
            qbttnPaySchedules.Enabled = False
        End If


        ' DoEvents keeps the message loop running, so the work that clears these flags can
        ' proceed. Other event handlers on this control can also run during the wait.
        While _IsSearching
            System.Windows.Forms.Application.DoEvents()
        End While

        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Return ""

    End Function
    ''' <summary>
    ''' Fetches the report list the same way as entering tab index 2, then waits for the same two
    ''' flags. It always returns an empty string.
    ''' </summary>
    Public Function LoadReportsField() As String
        [from] = 3
        GetServerData("")


        While _IsSearching
            System.Windows.Forms.Application.DoEvents()
        End While

        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While


        Return ""

    End Function
    ''' <summary>
    ''' A blank year disables both buttons. A filled year only ever enables Load, and only when a
    ''' date and a real pay name are also set; otherwise the buttons keep their current state.
    ''' </summary>
    Private Sub qtxtBxYr_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxYr.Leave
        If Not Trim(qtxtBxYr.Text) = "" Then
            If Not qdtpPayDate.DateOnScreen = #12/31/1899# Then
                If qcmbBxPayName.SelectedIndex > 0 Then
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnLoad.Enabled = False
            qbttnPaySchedules.Enabled = False
        End If
    End Sub
    Private Sub me_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Click

    End Sub

    Private Sub qcmbBxPayName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbBxPayName.SelectedIndexChanged
        ' Rows from the previous selection are dropped. If the grid's DataSource is not a
        ' DataTable, the cast throws and is ignored, leaving the grid as it is.
        Try
            Dim dt As DataTable = CType(qgrdNtPayroll.DataSource, DataTable)
            If Not dt Is Nothing Then dt.Rows.Clear()
        Catch ex As Exception
        End Try

        ' Pay Schedules needs a real pay name and a year; Load also needs a pay date. For example,
        ' with a name chosen and a year entered but no date, only Pay Schedules becomes enabled.
        If qcmbBxPayName.SelectedIndex > 0 Then
            If Not Trim(qtxtBxYr.Text) = "" Then
                qbttnPaySchedules.Enabled = True
                If Not qdtpPayDate.DateOnScreen = #12/31/1899# Then
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnPaySchedules.Enabled = False
            qbttnLoad.Enabled = False
        End If
    End Sub

    Private Sub qdtpPayDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qdtpPayDate.ValueChanged
        Try
            Dim dt As DataTable = CType(qgrdNtPayroll.DataSource, DataTable)
            If Not dt Is Nothing Then dt.Rows.Clear()
        Catch ex As Exception
        End Try
        ' A date change never touches Pay Schedules; clearing the date disables only Load.
        If Not qdtpPayDate.DateOnScreen = #12/31/1899# Then
            If Not Trim(qtxtBxYr.Text) = "" Then
                If qcmbBxPayName.SelectedIndex > 0 Then
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnLoad.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Changing the end date only empties the payroll rows and leaves the button state alone.
    ''' </summary>
    Private Sub qdtpEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qdtpEndDate.ValueChanged
        Try
            Dim dt As DataTable = CType(qgrdNtPayroll.DataSource, DataTable)
            If Not dt Is Nothing Then dt.Rows.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub qbttnSnapshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSnapshot.Click
        frmSnapshot.Show()
    End Sub

    Private Sub qtxtBxSnapName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxSnapName.Leave
        ' Except when the server data type is "QDBI", the snapshot name is right-padded with
        ' spaces to seven characters, so "ABC" becomes "ABC" followed by four spaces. Longer names
        ' are not cut.
        If Not EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            qtxtBxSnapName.Text = qtxtBxSnapName.Text.PadRight(7, " "c)
        End If
    End Sub

    Private Sub qbttnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLoad.Click
        ProcessLoadButton()
    End Sub

    Private Sub qbttnPaySchedules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySchedules.Click
        ProcessListButton()
    End Sub

    Private Sub qgrdPaySchedules_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles qgrdPaySchedules.CellMouseDoubleClick
        ' Row index -1 is the header row, so double-clicks on headers are ignored. A schedule-grid
        ' row goes to ProcessqgrdPayrollsSelect and a payroll-grid row goes to
        ' ProcessqgrdPaySchedulesSelect.
        If Not e.RowIndex = -1 Then
            ProcessqgrdPayrollsSelect(e.RowIndex)
        End If
    End Sub

    Private Sub qgrdNtPayroll_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdNtPayroll.CellDoubleClick
        If Not e.RowIndex = -1 Then
            ProcessqgrdPaySchedulesSelect(e.RowIndex)
        End If
    End Sub

    Friend Sub ProcessLoadButton()
        ' The Enabled test lets other callers go through the same gate as a click on the button.
        If qbttnLoad.Enabled = True Then
            Try
                Dim dt As DataTable = CType(qgrdNtPayroll.DataSource, DataTable)
                If Not dt Is Nothing Then
                    dt.Rows.Clear()
                End If
            Catch ex As Exception
            End Try

            ' time = 2 marks this request as a load for SendPage2, and the control is disabled so
            ' no input arrives while the request runs.
            time = 2
            Me.Enabled = False


            If qcmbBxPayName.SelectedIndex > 0 Then
                'set payrollDisplay and payroll to 0 so it will keep growing
                rptPaySchedEntries = 0
                ' ReDim without Preserve discards the earlier contents, so each payroll array
                ' starts again from one element.
                ReDim rptPayroll(0)
                ReDim rptPayrollSch(0)
                ReDim rptPayrollDsp(0)
                ReDim rptPayrollCycle(0)
                ReDim rptPayrollClass(0)
                ReDim rptPayrollCode(0)
                ReDim rptPayrollFlag(0)
                ReDim rptPayrollDeferFlag(0)
                Dim sForDate As String = ""
                SendPage2(sForDate)

            End If
            ' Re-enabled even when no pay name was selected and SendPage2 was skipped.
            Me.Enabled = True
            qgrdNtPayroll.Focus()
        End If
    End Sub
    Friend Sub ProcessListButton()
        If qbttnPaySchedules.Enabled = True Then
            ' time = 3 marks a schedule-list request.
            time = 3
            Me.Enabled = False

            If qcmbBxPayName.SelectedIndex > 0 Then
                Dim sForDate As String = ""
                SendPage2(sForDate)

            End If
            ' GetScheduleData runs only if time is still 3 after SendPage2, so anything that
            ' changes time during that call skips it. With no pay name selected, SendPage2 is
            ' skipped, time stays 3, and GetScheduleData still runs.
            If time = 3 Then
                GetScheduleData()

            End If
            Me.Enabled = True
            qgrdPaySchedules.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Copies the pay date from column 2 and the end date from column 3 of the chosen schedule row,
    ''' then enables Load directly without rechecking the year or pay name. CDate throws if either
    ''' cell does not hold a date.
    ''' </summary>
    Private Sub ProcessqgrdPayrollsSelect(ByVal row As Integer)
        qdtpPayDate.Value = CDate(qgrdPaySchedules.GetCellValue(2, row))
        qdtpEndDate.Value = CDate(qgrdPaySchedules.GetCellValue(3, row))
        qbttnLoad.Enabled = True
    End Sub
End Class
