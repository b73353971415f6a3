' Drives a payroll job-request screen. On load it resets the date pickers, fills the run-type list
' from the `_PAF300` options and writes a caption that describes the job mode. `Send` builds the
' request string from a fixed header followed by the fixed-width field record from `GetData`.
' `GetData` and `Send` read controls through `frmReport.PAF300` and `frmReport.selTree`, so they
' act on the instance that `frmReport` holds rather than on `Me`. The run-type handler and
' `ClearField` keep the date range disabled and empty while a run type starting with "1" is
' selected.
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucpaf300
    Inherits System.Windows.Forms.UserControl

    Private Sub ucpaf300_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
        qdateEffectiveDate.ClearDate()

        ' Runs before `LoadHardCodedDropDowns` because that method reads `_PAF300.Option1` and
        ' `Option2` to decide which run types to list.
        _PAF300.Initialize()
        LoadHardCodedDropDowns()
        qbttnPaySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnSalarySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        Dim sMsg As String = ""
        Dim sWarning As String = ""
        Dim sWarning2 As String = ""
        ' `sEmpPos` holds the table names shown in the caption, in hyphenated form when the server
        ' data type is "MPE" and in underscore form otherwise.
        Dim sEmpPos As String = ""

        ' Chooses one of three captions from whether `PRMODE` starts with "PPO" and `POSCTL`
        ' starts with "EA". In this block only standard payroll combined with "EA" sets a warning.
        If frmReport.selTree.Contains("paf300") = True Then
            If EntryPoint._SecuritySettings("PRMODE").StartsWith("PPO") = True Then
                If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                    sEmpPos = "d-pay-payment / d-pay-position"
                Else
                    sEmpPos = "pay_payment / pay_position"
                End If

                If EntryPoint._SecuritySettings("POSCTL").StartsWith("EA") = True Then
                    sMsg = "Running 'PAF300' in Enhanced Payroll(PRMODE=PPO) and Enhanced Position Control(POSCTL=EA) Modes." &
                                           vbCrLf & vbCrLf &
                                           "This job will Calculate and Update Paylines (" & sEmpPos & ") for Enhanced Payroll."

                Else
                    sMsg = "Running 'PAF300' in Enhanced Payroll(PRMODE=PPO) and Standard Position Control Modes." &
                                            vbCrLf & vbCrLf &
                                            "This job will Calculate and Update Paylines (" & sEmpPos & ") for Enhanced Payroll."
                End If

            ElseIf (EntryPoint._SecuritySettings("PRMODE").StartsWith("PPO") = False) And (EntryPoint._SecuritySettings("POSCTL").StartsWith("EA") = True) Then
                If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                    sEmpPos = "d-emp-position"
                Else
                    sEmpPos = "emp_position"
                End If

                sMsg = "Running 'PAF300' in Standard Payroll and Enhanced Position Control(POSCTL=EA) Modes." &
                                           vbCrLf & vbCrLf &
                                           "This job will Calculate Salary and Update Employee Position Assignments (" & sEmpPos & ") for Standard Position Control (PO)."
                sWarning = "WARNING: This job updates Standard Position Control and you are configured to Enhanced Position Control.  Use PAF305 to Calculate Salaries and Update Employee Assignments.  Customers transitioning from Standard Position Control may need to use this (PAF300) option"

            Else
                If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                    sEmpPos = "d-emp-position"
                Else
                    sEmpPos = "emp_position"
                End If

                sMsg = "Running 'PAF300' in Standard Payroll and Standard Position Control Modes." &
                                           vbCrLf & vbCrLf &
                                           "This job will Calculate Salary and Update Employee Position Assignments (" & sEmpPos & ") for Standard Position Control (PO)."
            End If
        End If


        ' Tested after the paf300 block, so if `selTree` holds both names, this block's `sMsg` and
        ' `sEmpPos` replace the earlier ones. The outer test here looks only at `PRMODE`, and
        ' `POSCTL` is checked only inside the "PPO" case.
        If frmReport.selTree.Contains("paf302") = True Then
            If EntryPoint._SecuritySettings("PRMODE").StartsWith("PPO") = True Then
                If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                    sEmpPos = "d-emp-position"
                Else
                    sEmpPos = "emp_position"
                End If

                If EntryPoint._SecuritySettings("POSCTL").StartsWith("EA") = True Then
                    sMsg = "Running 'PAF302' in Enhanced Payroll(PPO) and Enhanced Position Control(EA) Modes." &
                                            vbCrLf & vbCrLf &
                                            "This job will Calculate Salary and Update Employee Position Assignments (" & sEmpPos & ") for Standard Position Control (PO)."
                    sWarning2 = "This job is used by customers who are Enhanced Payroll and Standard Position Control (PO)"
                    sWarning = "WARNING: This job is for Standard Position Control(PO) and you are configured as Enhanced Position Control(EA).Please use PAF305 to calculate salaries and update employee assignments."
                Else
                    sMsg = "Running 'PAF302' in Enhanced Payroll and Standard Position Control Modes." &
                                           vbCrLf & vbCrLf &
                                           "This job will Calculate Salary and Update Employee Position Assignments (" & sEmpPos & ") for Standard Position Control (PO)."
                    sWarning2 = "This job is used by customers who are Enhanced Payroll and Standard Position Control (PO)"
                End If


            Else
                If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                    sEmpPos = "d-emp-position"
                Else
                    sEmpPos = "emp_position"
                End If
                sMsg = "Running 'PAF302' in Standard Payroll and Standard Position Control Modes." &
                                           vbCrLf & vbCrLf &
                                           "This job will Calculate Salary and Update Employee Position Assignments (" & sEmpPos & ") for Standard Position Control (PO)."
                sWarning2 = "This job is used by customers who are Enhanced Payroll and Standard Position Control (PO)."
                sWarning = "WARNING: This job is typically used by Enhanced Payroll customers and you are Standard Payroll.  This job will work, but you should use PAF300"

            End If

        End If

        ' A warning is shown twice: as a message box during load and again at the end of the
        ' caption.
        If sWarning.Length > 0 Then
            MsgBox(sWarning, MsgBoxStyle.Information, "Warning")
        End If

        ' The blank-line separator goes in only when `sWarning2` has text, so with no `sWarning2`
        ' the warning follows directly after the separator that comes after `sMsg`.
        If sWarning2.Length > 0 Then
            sWarning2 = sWarning2 & vbCrLf & vbCrLf
        End If
        ' For example, paf300 in standard payroll with standard position control leaves both
        ' warnings empty, so the caption is `sMsg` plus two trailing line breaks.
        qtbCaption.Text = sMsg & vbCrLf & vbCrLf & sWarning2 & sWarning
    End Sub

    ''' <summary>
    ''' Each item's text begins with the run-type digit that `GetData` sends and that the selection
    ''' handler tests. Index 0 is "1" when `Option1` is on and "2" when only `Option2` is on.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        qcmbRunType.Clear()
        If (_PAF300.Option1) Then
            qcmbRunType.AddItem("1 - Global Salary Change", "1")
        End If
        If (_PAF300.Option2) Then
            qcmbRunType.AddItem("2 - Long/Step Advance", "2")
        End If
        qcmbRunType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Opens a non-modal selection form in "pay schedule" mode and links it to `frmReport`.
    ''' </summary>
    Private Sub qbttnPaySchedule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPaySchedule.Click
        Dim myForm As New frmMasterFileSelect("paf300", "pay schedule", "")
        myForm._frmReport = frmReport
        myForm.Show()
    End Sub

    Private Sub qbttnSalarySchedule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnSalarySchedule.Click
        ' Same as the pay schedule button, but it opens the form in "salary schedule" mode.
        Dim myForm As New frmMasterFileSelect("paf300", "salary schedule", "")
        myForm._frmReport = frmReport
        myForm.Show()
    End Sub

    ''' <summary>
    ''' Builds month, day and year with no separators, zero-padding month and day to two digits.
    ''' Month 3 and day 5 give "0305" followed by the year's digits as they stand.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String

        GetDate = ""

        If myDate.Month.ToString.Length < 2 Then
            GetDate &= "0" & myDate.Month.ToString()
        Else
            GetDate &= myDate.Month.ToString()
        End If

        If (myDate.Day.ToString.Length < 2) Then
            GetDate &= "0" & myDate.Day.ToString()
        Else
            GetDate &= myDate.Day.ToString()
        End If

        GetDate &= myDate.Year.ToString()

        Return GetDate
    End Function

    ''' <summary>
    ''' Lays out the request body as fixed-width fields in this order: run type 1, effective date 8,
    ''' 2 spaces, update flag 1, report flag 1, ten salary schedules of 2, ten bargaining units of
    ''' 2, ten job codes of 6, ten pay schedules of 6, from date 8, 2 spaces, to date 8, 2 spaces.
    ''' If each `GetFixedLengthString` call returns the width it is given, the body is 193
    ''' characters.
    ''' </summary>
    Private Function GetData() As String
        Dim sSend As New Text.StringBuilder(4000)

        With sSend
            ' Takes the first character of the selected item's text, "1" or "2", so the run type
            ' sent is the code rather than the list position. This throws if no item is selected.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qcmbRunType.SelectedItem.ToString.Substring(0, 1), 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAF300.qdateEffectiveDate.DateOnScreen), 8, " "c, True))
            .Append(Space(2))
            ' Checkboxes become single "Y" or "N" characters. `IIf` returns `Object`, hence the
            ' `ToString`.
            .Append(CoreRoutines.GetFixedLengthString(IIf(frmReport.PAF300.qcbUpdatePositionRecords.Checked = True, "Y", "N").ToString(), 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(IIf(frmReport.PAF300.qcbReport.Checked = True, "Y", "N").ToString(), 1, " "c, True))
            ' A blank salary schedule sends two spaces. A filled one uses a "0" fill with the last
            ' argument `False`, unlike the space-filled fields around it, which pass `True`.
            If (frmReport.PAF300.qtxtSalSched1.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched1.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched2.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched2.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched3.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched3.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched4.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched4.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched5.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched5.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched6.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched6.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched7.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched7.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched8.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched8.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched9.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched9.Text, 2, "0"c, False))
            End If
            If (frmReport.PAF300.qtxtSalSched10.Text.Trim() = "") Then
                .Append(Space(2))
            Else : .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtSalSched10.Text, 2, "0"c, False))
            End If

            ' The 11-slot array is replaced at once by the `GetValues` result. The loop reads
            ' indices 0 to 9, so `GetValues` must return at least ten entries, none of them
            ' `Nothing`.
            Dim bar_unit As String() = New String(10) {}

            bar_unit = frmReport.PAF300.UcMFBargainingUnit1.GetValues(True)

            For c As Integer = 0 To 9
                sSend.Append(CoreRoutines.GetFixedLengthString(bar_unit(c).ToString(), 2, " "c, True))
            Next

            ' Reuses the same array variable for job codes, which take 6 characters each instead
            ' of 2.
            bar_unit = frmReport.PAF300.UcMFJobCode1.GetValues(True)

            For c As Integer = 0 To 9
                sSend.Append(CoreRoutines.GetFixedLengthString(bar_unit(c).ToString(), 6, " "c, True))
            Next

            ' Pay schedules are sent space-filled even when blank, unlike salary schedules, which
            ' have an explicit blank case.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched1.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched2.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched3.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched4.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched5.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched6.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched7.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched8.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched9.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PAF300.qtxtPaySched10.Text, 6, " "c, True))

            'Get "From" date
            .Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAF300.qdateFrom.DateOnScreen), 8, " "c, True))
            .Append(Space(2))
            ' The from and to dates come from the pickers whether or not they are enabled. For run
            ' type "1" the handler has already cleared them.
            .Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAF300.qdateTo.DateOnScreen), 8, " "c, True))
            .Append(Space(2))

        End With

        Return sSend.ToString
    End Function

    ''' <summary>
    ''' A shared method, so it reaches the form's data through `frmReport.PAF300` rather than
    ''' through an instance. It writes the finished request into `msgSend`.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim product As String = "00"
        ' `PadLeft` only widens the value, so a user value longer than 3, 4 or 4 characters passes
        ' through whole and shifts every later field.
        Dim diNumber As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        ' The file code is 30 characters, and the paf302 variant has the same length, so the data
        ' starts at the same offset either way.
        Dim fileCode As String = "paf300st.!pjsch.!pact         "
        If frmReport.selTree.Contains("paf302") = True Then
            fileCode = "paf302st.!pjsch.!pact         "
        End If

        Dim data As String = frmReport.PAF300.GetData
        ' With in-range user values the header is 2+3+4+4+37+30 = 80 characters, followed by the
        ' `GetData` body.
        msgSend = product & diNumber & year & site & Space(37) & fileCode & data
    End Sub

    ''' <summary>
    ''' This tests the run type code, not the position in the list. Global Salary Change disables and
    ''' clears the date range, and any other selection enables it for entry.
    ''' </summary>
    Private Sub qcmbSummaryLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbRunType.SelectedIndexChanged
        ' The index check comes first so that `SelectedItem` is never read while nothing is
        ' selected. `AndAlso` skips the `StartsWith` test in that case.
        If qcmbRunType.SelectedIndex >= 0 AndAlso qcmbRunType.SelectedItem.ToString.StartsWith("1") Then ' Global salary change
            qdateTo.Enabled = False
            qdateTo.Editable = False
            qdateFrom.Enabled = False
            qdateFrom.Editable = False
            qdateFrom.ClearDate()
            qdateTo.ClearDate()
        Else
            qdateTo.Enabled = True
            qdateTo.Editable = True
            qdateFrom.Enabled = True
            qdateFrom.Editable = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the screen defaults: empty dates and schedules, first run type, position update off
    ''' and report on.
    ''' </summary>
    Public Sub ClearField()
        qdateEffectiveDate.ClearDate()
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
        ' Setting index 0 raises `SelectedIndexChanged`, so if the first item is run type "1" the
        ' date range is disabled here as well.
        qcmbRunType.SelectedIndex = 0
        qcbUpdatePositionRecords.Checked = False
        qcbReport.Checked = True
        qtxtSalSched1.Clear()
        qtxtSalSched2.Clear()
        qtxtSalSched3.Clear()
        qtxtSalSched4.Clear()
        qtxtSalSched5.Clear()
        qtxtSalSched6.Clear()
        qtxtSalSched7.Clear()
        qtxtSalSched8.Clear()
        qtxtSalSched9.Clear()
        qtxtSalSched10.Clear()

        ' Job codes and bargaining units are cleared through their own controls' `ClearField`
        ' methods rather than field by field.
        UcMFJobCode1.ClearField()
        UcMFBargainingUnit1.ClearField()

        qtxtPaySched1.Clear()
        qtxtPaySched2.Clear()
        qtxtPaySched3.Clear()
        qtxtPaySched4.Clear()
        qtxtPaySched5.Clear()
        qtxtPaySched6.Clear()
        qtxtPaySched7.Clear()
        qtxtPaySched8.Clear()
        qtxtPaySched9.Clear()
        qtxtPaySched10.Clear()
    End Sub
End Class
