''' <summary>
''' The benefits panels (absence tracking, ACA, APY, BEN, BM, BMI): each one opened as a user opens
''' it; a bad entry its check catches is refused with its message and nothing is sent; a good one
''' is sent with the values entered; a preset its Save/Retrieve routines keep comes back.
''' </summary>
<Collection("Program")>
Public Class BenefitsPanelTests
    Private ReadOnly F As ProgramFixture
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub Abt400NeedsARollCodeAndAKnownLeaveGroup()
        Dim report As frmReport = PanelSteps.Open(F, "abt400")
        Dim p As ucABT400 = report.UcABT4001
        ' PanelSteps.Refused is handed the edits, and its result must contain the panel's message
        ' word for word. Extra text around the message is allowed. Nothing here undoes those
        ' edits, so the next check starts with qrdBttnL checked and roll code index 0 still in
        ' place.
        Assert.Contains("Roll code is required.", PanelSteps.Refused(F, report, Sub()
                                                                                     p.qrdBttnL.Checked = True
                                                                                     p.qcmbBxRollCode.SelectedIndex = 0
                                                                                 End Sub))
        ' The last roll code and Include, with the unknown group 99, get past the roll-code check
        ' and reach the leave-group check, whose message names the group entered.
        Assert.Contains("Invalid Leave Group: 99", PanelSteps.Refused(F, report, Sub()
                                                                                      p.qcmbBxRollCode.SelectedIndex = p.qcmbBxRollCode.Items.Count - 1
                                                                                      p.qrdBttnInclude.Checked = True
                                                                                      p.qtxtBx0.Text = "99"
                                                                                  End Sub))
        ' The earlier edits stay, so only the group changes, to 02, a group the check accepts.
        F.Ui(Sub() p.qtxtBx0.Text = "02")
        Dim job As String = PanelSteps.Submit(F, report)
        ' Submit gives back the job text. It must start with this fixed prefix and carry the group
        ' as LGI02.
        Assert.StartsWith("01/4MLG4R", job)
        Assert.Contains("LGI02", job)
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt920NeedsLeaveGroupsAndAResetCode()
        Dim report As frmReport = PanelSteps.Open(F, "abt920")
        Dim p As ucABT920 = report.ABT920
        ' Both dates are filled before any check is tried, so the refusals below come from the
        ' leave-group and reset-code fields.
        F.Ui(Sub()
                 p.qdtpResetDate.DateOnScreen = Today
                 p.qdtpControlDate.DateOnScreen = Today
             End Sub)
        ' Blanking the first group leaves no leave group entered at all.
        Assert.Contains("At least one Leave Group must be entered.", PanelSteps.Refused(F, report, Sub() p.qtxtBx0.Text = ""))
        Assert.Contains("Reset code is required.", PanelSteps.Refused(F, report, Sub()
                                                                                      p.qrdBttnInclude.Checked = True
                                                                                      p.qtxtBx0.Text = "01"
                                                                                  End Sub))
        ' Group 01 from the step above stays, so picking reset code M is the only change before
        ' submitting.
        F.Ui(Sub() p.qrdBttnResetCodeM.Checked = True)
        Dim job As String = PanelSteps.Submit(F, report)
        ' With reset code M and group 01, the job begins 02/2MLG2R and carries LGI01.
        Assert.StartsWith("02/2MLG2R", job)
        Assert.Contains("LGI01", job)
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt910NeedsConversionLeaveGroupsAndABucket()
        Dim report As frmReport = PanelSteps.Open(F, "abt910")
        Dim p As ucABT910 = report.ABT910
        ' Unchecking qrdBttnN leaves no Convert Balance choice, the first thing this panel's check
        ' asks for.
        Assert.Contains("Please select Convert Balance", PanelSteps.Refused(F, report, Sub() p.qrdBttnN.Checked = False))
        ' With qrdBttnY checked but no current group picked, the next refusal is about that group.
        Assert.Contains("Please select Current Leave Group", PanelSteps.Refused(F, report, Sub() p.qrdBttnY.Checked = True))
        ' Index 1 in both group lists gets past the group checks and leaves no bucket mapped.
        Assert.Contains("Please map at least one bucket", PanelSteps.Refused(F, report, Sub()
                                                                                             p.qcmbBxCurrent.SelectedIndex = 1
                                                                                             p.qcmbBxNew.SelectedIndex = 1
                                                                                         End Sub))
        ' Mapping 01 on two lines is refused. Only the tail of the message is matched.
        Assert.Contains("mapped more than once", PanelSteps.Refused(F, report, Sub()
                                                                                    p.qtxtBxMap0.Text = "01"
                                                                                    p.qtxtBxMap1.Text = "01"
                                                                                End Sub))
        ' The second map line is cleared so only one 01 mapping remains. Then a start the day
        ' before the end is refused.
        Assert.Contains("Date Start may not be before Date End.", PanelSteps.Refused(F, report, Sub()
                                                                                                    p.qtxtBxMap1.Text = ""
                                                                                                    p.qdateStart.DateOnScreen = Today.AddDays(-1)
                                                                                                    p.qdateEnd.DateOnScreen = Today
                                                                                                End Sub))
        ' The new group may start the day after the current one ends, as the load sets it.
        F.Ui(Sub() p.qdateStart.DateOnScreen = Today.AddDays(1))
        ' The job must hold the text abt910st and the two dates set above.
        Dim job As String = PanelSteps.Submit(F, report)
        Assert.Contains("abt910st", job)
        ' The end date comes before the new start date, both MM/dd/yyyy with nothing between. For
        ' example, end 03/05/2024 and start 03/06/2024 give 03/05/202403/06/2024.
        Assert.Contains(Today.ToString("MM/dd/yyyy") & Today.AddDays(1).ToString("MM/dd/yyyy"), job)
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt910NewGroupsFollowASecondCurrentGroup()
        Dim report As frmReport = PanelSteps.Open(F, "abt910")
        Dim p As ucABT910 = report.ABT910
        ' Items 1 and 2 of the current list are read first, to compare against the new-group list
        ' after the picks.
        Dim first As Object = F.Ui(Function() p.qcmbBxCurrent.Items(1))
        Dim second As Object = F.Ui(Function() p.qcmbBxCurrent.Items(2))
        ' Item 1 is picked and then item 2, so the new list must follow the latest pick. It must
        ' offer the first group and leave out the one now current.
        F.Ui(Sub()
                 p.qcmbBxCurrent.SelectedIndex = 1
                 p.qcmbBxCurrent.SelectedIndex = 2
             End Sub)
        Assert.True(F.Ui(Function() p.qcmbBxNew.Items.Contains(first) AndAlso Not p.qcmbBxNew.Items.Contains(second)))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt500NeedsTheFromDate()
        Dim report As frmReport = PanelSteps.Open(F, "abt500")
        Dim p As ucABT500 = report.ABT500
        ' ClearDate empties the from date, the field the expected message names.
        Assert.Contains("From date is required.", PanelSteps.Refused(F, report, Sub() p.qdateDateFrom.ClearDate()))
        F.Ui(Sub()
                 ' Dates a week apart make the order visible. The job holds from then to, each
                 ' MMddyyyy, with two blanks between. For example, 02/26/2024 to 03/04/2024 gives
                 ' 02262024  03042024.
                 p.qdateDateFrom.DateOnScreen = Today.AddDays(-7)
                 p.qdateDateTo.DateOnScreen = Today
             End Sub)
        Assert.Contains(Today.AddDays(-7).ToString("MMddyyyy") & "  " & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        ' Preset is given a control and a value unlike the one just submitted (yesterday here, not
        ' today). So a value that comes back cannot be the one already on screen.
        PanelSteps.Preset(F, report, p.qdateDateTo, Today.AddDays(-1).ToString("MM/dd/yyyy"))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt650NeedsTheMnemonicAndAHistoryFile()
        Dim report As frmReport = PanelSteps.Open(F, "abt650")
        Dim p As ucABT650 = report.ABT650
        ' A blank mnemonic is refused first. With PA filled, the next refusal is for the history
        ' files, so PA passes as a mnemonic.
        Assert.Contains("File Mnemonic is required.", PanelSteps.Refused(F, report, Sub() p.qtxtFileMnemonic.Text = ""))
        Assert.Contains("At least one History File must be entered.", PanelSteps.Refused(F, report, Sub() p.qtxtFileMnemonic.Text = "PA"))
        F.Ui(Sub() p.qtxtHistory1.Text = "HIST01")
        ' One history file is enough, and its name reaches the job as typed.
        Assert.Contains("HIST01", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt660And990RefuseARangeOutOfOrder()
        Dim report As frmReport = PanelSteps.Open(F, "abt660")
        Dim p As ucABT660 = report.ABT660
        ' Today as from and yesterday as to put the range out of order. The message must match the
        ' panel's own wording.
        Assert.Contains("From date must preceed To date.", PanelSteps.Refused(F, report, Sub()
                                                                                              p.qdateDateFrom.DateOnScreen = Today
                                                                                              p.qdateDateTo.DateOnScreen = Today.AddDays(-1)
                                                                                          End Sub))
        ' Equal from and to dates pass, so only a to date before the from date is refused. The job
        ' holds both, two blanks apart.
        F.Ui(Sub() p.qdateDateTo.DateOnScreen = Today)
        Assert.Contains(Today.ToString("MMddyyyy") & "  " & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        ' abt990 opens in a new report, and q is its panel.
        report = PanelSteps.Open(F, "abt990")
        Dim q As ucABT990 = report.ABT990
        ' A posting start of today with an end of yesterday is refused.
        Assert.Contains("Posting Start Date may not be greater than Posting End Date.", PanelSteps.Refused(F, report, Sub()
                                                                                                                           q.qdateStart.DateOnScreen = Today
                                                                                                                           q.qdateEnd.DateOnScreen = Today.AddDays(-1)
                                                                                                                       End Sub))
        ' Equal posting dates pass. The job holds start then end with nothing between, e.g.
        ' 0305202403052024 for 03/05/2024.
        F.Ui(Sub()
                 q.qdateEnd.DateOnScreen = Today
                 q.qtxtBxRpTitle.Text = "T990"
             End Sub)
        Dim job As String = PanelSteps.Submit(F, report)
        Assert.Contains(Today.ToString("MMddyyyy") & Today.ToString("MMddyyyy"), job)
        ' With every leave group blank, the first group's two blank columns still stand before the update flag.
        Assert.Contains("  " & F.Ui(Function() CStr(q.qcmbUpdate.SelectedValue)) & "T990", job)
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt990ClearGoesBackToNoUpdate()
        Dim report As frmReport = PanelSteps.Open(F, "abt990")
        Dim p As ucABT990 = report.ABT990
        ' The update combo is moved to index 0 before Clear runs. After Clear, its value must be
        ' N.
        F.Ui(Sub()
                 p.qcmbUpdate.SelectedIndex = 0
                 report.tlStrpBttnClear.PerformClick()
             End Sub)
        Assert.Equal("N", F.Ui(Function() CStr(p.qcmbUpdate.SelectedValue)))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abt998NeedsAnSsnMask()
        Dim report As frmReport = PanelSteps.Open(F, "abt998")
        Dim p As ucABT998 = report.ABT998
        ' The cutoff date is filled and the mask value set to blank, so the mask is what the check
        ' refuses.
        Assert.Contains("SSN Mask is required.", PanelSteps.Refused(F, report, Sub()
                                                                                    p.qdateCutoff.DateOnScreen = Today
                                                                                    p.cboSSNMask.SelectedValue = ""
                                                                                End Sub))
        ' Index 1 of the mask list passes as a real mask, and the title typed must reach the job.
        F.Ui(Sub()
                 p.cboSSNMask.SelectedIndex = 1
                 p.qtxtBxRpTitle.Text = "ABT998 TITLE"
             End Sub)
        Assert.Contains("ABT998 TITLE", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abti10And20NeedTheirDateAndFileAndKeepPresets()
        Dim report As frmReport = PanelSteps.Open(F, "abti10")
        Dim p As ucABTI10 = report.ABTI10
        ' With the control date cleared, abti10 is refused. After that, date, fiscal year and
        ' title are filled, and the title must appear in the job.
        Assert.Contains("Control Date is required.", PanelSteps.Refused(F, report, Sub() p.qdateControlDate.ClearDate()))
        F.Ui(Sub()
                 p.qdateControlDate.DateOnScreen = Today
                 p.qtxtFY.Text = "2024"
                 p.qtxtBxRpTitle.Text = "ABTI10 TITLE"
             End Sub)
        Assert.Contains("ABTI10 TITLE", PanelSteps.Submit(F, report))
        ' The preset value SAVED TITLE differs from the ABTI10 TITLE just submitted.
        PanelSteps.Preset(F, report, p.qtxtBxRpTitle, "SAVED TITLE")
        ' abti20 opens in a new report, and its upload file is the field checked.
        report = PanelSteps.Open(F, "abti20")
        Dim q As ucABTI20 = report.ABTI20
        Assert.Contains("Data file to Upload is required.", PanelSteps.Refused(F, report, Sub() q.qtxtDataFile.Text = ""))
        F.Ui(Sub() q.qtxtDataFile.Text = "UPLOAD1")
        Assert.Contains("UPLOAD1", PanelSteps.Submit(F, report))
        ' Both panels are checked for a kept preset before the single Close at the end.
        PanelSteps.Preset(F, report, q.qtxtDataFile, "SAVEDFILE")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Abti20ClearEmptiesItsFields()
        Dim report As frmReport = PanelSteps.Open(F, "abti20")
        Dim p As ucABTI20 = report.ABTI20
        ' Five fields across the panel and its work-location control are filled, and Clear is
        ' pressed, all in one UI call.
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "ABTI20 TITLE"
                 p.qtxtDataFile.Text = "UPLOAD1"
                 p.qtxtMain1.Text = "01"
                 p.qtxtExt9.Text = "02"
                 p.UcMFWorkLocation1.qtbCode1.Text = "0012"
                 report.tlStrpBttnClear.PerformClick()
             End Sub)
        ' The five texts are joined and compared with an empty string, so the test fails if any
        ' one of them survives Clear.
        Assert.Equal("", F.Ui(Function() p.qtxtBxRpTitle.Text & p.qtxtDataFile.Text & p.qtxtMain1.Text & p.qtxtExt9.Text & p.UcMFWorkLocation1.qtbCode1.Text))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Aca100NeedsAReportAndKeepsItsDates()
        Dim report As frmReport = PanelSteps.Open(F, "aca100")
        Dim p As ucACA100 = report.ACA100
        ' Dates are set, then cell 2 of every report row is set False so no report is picked. The
        ' rows are walked by count, so the grid's size does not matter.
        Assert.Contains("At least one report must be selected.", PanelSteps.Refused(F, report, Sub()
                                                                                                    p.qdateDateFrom.DateOnScreen = Today
                                                                                                    p.qdateDateTo.DateOnScreen = Today
                                                                                                    For r As Integer = 0 To p.qgrdReport.Rows.Count - 1
                                                                                                        p.qgrdReport.Item(2, r).Value = False
                                                                                                    Next
                                                                                                End Sub))
        ' Ticking only the first row is enough. The job then holds the from and to dates side by
        ' side in MMddyyyy.
        F.Ui(Sub() p.qgrdReport.Item(2, 0).Value = True)
        Assert.Contains(Today.ToString("MMddyyyy") & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        ' The preset value is five days back, unlike the date submitted.
        PanelSteps.Preset(F, report, p.qdateDateFrom, Today.AddDays(-5).ToString("MM/dd/yyyy"))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Aca200RefusesAClassRangeOutOfOrder()
        Dim report As frmReport = PanelSteps.Open(F, "aca200")
        Dim p As ucACA200 = report.ACA200
        ' A from of 20 with a to of 10 is refused.
        Assert.Contains("Range To may not be less than Range From.", PanelSteps.Refused(F, report, Sub()
                                                                                                        p.qtxtClassFrom1.Text = "20"
                                                                                                        p.qtxtClassTo1.Text = "10"
                                                                                                    End Sub))
        ' With 30 the range is in order, and the job holds 20 then 30 side by side as 2030.
        F.Ui(Sub() p.qtxtClassTo1.Text = "30")
        Assert.Contains("2030", PanelSteps.Submit(F, report))
        PanelSteps.Preset(F, report, p.qtxtHeaderLine1Col1, "HDR1")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Apy331NeedsTheReconFile()
        Dim report As frmReport = PanelSteps.Open(F, "apy331")
        Dim p As ucAPY330 = report.APY330
        ' The posting date is set and the file blanked, so the file name is what is refused.
        Assert.Contains("Recon File Name is required.", PanelSteps.Refused(F, report, Sub()
                                                                                           p.qdatePostingDate.DateOnScreen = Today
                                                                                           p.qtxtBxFile.Text = ""
                                                                                       End Sub))
        F.Ui(Sub() p.qtxtBxFile.Text = "RECON1")
        ' The job holds the posting date in MMddyyyy followed directly by the file name, e.g.
        ' 03052024RECON1.
        Assert.Contains(Today.ToString("MMddyyyy") & "RECON1", PanelSteps.Submit(F, report))
        PanelSteps.Preset(F, report, p.qtxtBxFile, "RECON2")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Ben310NeedsTheBenefitDate()
        Dim report As frmReport = PanelSteps.Open(F, "ben310")
        Dim p As ucBEN310 = report.BEN310
        ' A cleared benefit date is refused.
        Assert.Contains("Benefit Date is required.", PanelSteps.Refused(F, report, Sub() p.qdtpBenefitDate.ClearDate()))
        ' The benefit date (today) and post date (tomorrow) differ, so their order in the job
        ' shows. The post date comes first, e.g. 0306202403052024 for a 03/05/2024 benefit date.
        F.Ui(Sub()
                 p.qdtpBenefitDate.DateOnScreen = Today
                 p.qdtpPostDate.DateOnScreen = Today.AddDays(1)
             End Sub)
        Assert.Contains(Today.AddDays(1).ToString("MMddyyyy") & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub BensubNeedsYearPayrollAndAReport()
        Dim report As frmReport = PanelSteps.Open(F, "bensub")
        Dim p As ucBENSUB = report.BENSUB
        ' A blank year is refused before anything else.
        Assert.Contains("Year is required.", PanelSteps.Refused(F, report, Sub() p.qtxtBxYr.Text = ""))
        Assert.Contains("Payroll Name is required.", PanelSteps.Refused(F, report, Sub()
                                                                                        ' LoadPayNameField is called directly after year 24
                                                                                        ' is typed, to fill the payroll list. Index 0 of
                                                                                        ' that list still gets the payroll refusal even with
                                                                                        ' a pay date and a report chosen.
                                                                                        p.qtxtBxYr.Text = "24"
                                                                                        p.LoadPayNameField()
                                                                                        p.qcmbBxPayName.SelectedIndex = 0
                                                                                        p.qdtpPayDate.DateOnScreen = Today
                                                                                        p.qchkPAY600.Checked = True
                                                                                    End Sub))
        Assert.Contains("Select at least one report.", PanelSteps.Refused(F, report, Sub()
                                                                                          ' Index 1 passes as a payroll. All four report boxes
                                                                                          ' are cleared, so the report check is what fails.
                                                                                          p.qcmbBxPayName.SelectedIndex = 1
                                                                                          p.qdtpPayDate.DateOnScreen = Today
                                                                                          For Each c As CheckBox In {p.qchkPAY600, p.qchkPAY610, p.qchkPAY620, p.qchkPAY320}
                                                                                              c.Checked = False
                                                                                          Next
                                                                                      End Sub))
        ' Checking PAY600 alone is enough. The job holds year 24, payroll REG01, a blank and the
        ' pay date, e.g. 24REG01 03052024.
        F.Ui(Sub() p.qchkPAY600.Checked = True)
        Assert.Contains("24REG01 " & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        ' The preset is checked on the name-from field.
        PanelSteps.Preset(F, report, p.qtxtBoxNameFrom, "ADAMS")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub BensubLoadsTheBenefitSchedulesAndSendsThePickedPayroll()
        Dim report As frmReport = PanelSteps.Open(F, "bensub")
        Dim p As ucBENSUB = report.BENSUB
        ' OnCellDoubleClick and OnCellMouseDoubleClick are protected DataGridView methods. They
        ' are reached by reflection with these flags to play a user's double-clicks.
        Dim onGrid As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' One UI call sets year 24, fills the payroll list, picks BEN01 (the trailing blank is
        ' part of the item text), dates it and presses Load. The payroll grid's first cell must
        ' then hold the CERT10 schedule.
        Assert.Contains("CERT10 CERTIFICATED 10 MONTH", F.Ui(Function()
                                                                 p.qtxtBxYr.Text = "24"
                                                                 p.LoadPayNameField()
                                                                 p.qcmbBxPayName.SelectedItem = "BEN01 "
                                                                 p.qdtpPayDate.DateOnScreen = Today
                                                                 p.qbttnLoad.PerformClick()
                                                                 Return CStr(p.qgrdNtPayroll.Item(0, 0).Value)
                                                             End Function))
        ' The user double-clicks the schedule, then its first payroll.
        F.Ui(Sub()
                 ' Cell (0,0) of the payroll grid gets a double-click. Then the first cell of the
                 ' pay-schedule grid gets a left-button mouse double-click (click count 2).
                 GetType(DataGridView).GetMethod("OnCellDoubleClick", onGrid).Invoke(p.qgrdNtPayroll, {New DataGridViewCellEventArgs(0, 0)})
                 GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", onGrid).Invoke(p.qgrdPaySchedules, {New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                 p.qchkPAY600.Checked = True
             End Sub)
        ' The pay date sent is 07312024, not the date typed above, so the double-clicked payroll's
        ' own date replaces it.
        Assert.Contains("24BEN01 07312024", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0200NeedsAPlanForALevel()
        Dim report As frmReport = PanelSteps.Open(F, "bm0200")
        Dim p As uctBM0200 = report.BM0200
        Assert.Contains("If Plan Level is entered, Plan Code must be entered.", PanelSteps.Refused(F, report, Sub()
                                                                                                                   p.qtxtLevel1.Text = "A"
                                                                                                                   p.qtxtPlan1.Text = ""
                                                                                                               End Sub))
        F.Ui(Sub() p.qtxtPlan1.Text = "P1")
        ' The job holds plan then level: P1, two blanks, then A.
        Assert.Contains("P1  A", PanelSteps.Submit(F, report))
        ' The preset is checked on the first vendor field.
        PanelSteps.Preset(F, report, p.qtxtVendor1, "V1")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0210RefusesADuplicatePlanAndSendsTheFlags()
        Dim report As frmReport = PanelSteps.Open(F, "bm0210")
        Dim p As ucBM0210 = report.BM0210
        ' The same plan on two lines, with no levels, is refused as a duplicate pair.
        Assert.Contains("Plan/Level combination may not be duplicated", PanelSteps.Refused(F, report, Sub()
                                                                                                           p.qtxtPlan1.Text = "P1"
                                                                                                           p.qtxtPlan2.Text = "P1"
                                                                                                       End Sub))
        F.Ui(Sub()
                 p.qtxtPlan2.Text = "P2"
                 p.qcmbSection125.SelectedIndex = 1
                 p.qcmbCobra.SelectedIndex = 2
             End Sub)
        Dim job As String = PanelSteps.Submit(F, report)
        Assert.Contains("P1      P2", job)
        Assert.Contains("  Y N        ", job)
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bmi010NeedsAMonthFrom1To12()
        Dim report As frmReport = PanelSteps.Open(F, "bmi010")
        Dim p As ucBMI010 = report.BMI010
        ' More than one department entry shows the list is filled when the panel opens.
        Assert.True(F.Ui(Function() p.qcbDept.Items.Count) > 1)
        ' Month 13 is refused once the birth start date is set.
        Assert.Contains("Start Month must be 1 to 12.", PanelSteps.Refused(F, report, Sub()
                                                                                           p.qdateBirthStart.DateOnScreen = Today
                                                                                           p.qtbMonthYear1.Text = "13"
                                                                                       End Sub))
        ' Month 7 of year 24 gives a start of 20240701 in the job.
        F.Ui(Sub()
                 p.qtbMonthYear1.Text = "7"
                 p.qtbMonthYear2.Text = "24"
             End Sub)
        Assert.Contains("20240701", PanelSteps.Submit(F, report))
        ' In the stand-in's July fiscal year, a quarter from January ends in March of the same year.
        F.Ui(Sub()
                 ' Cycle index 2, month 01 and year 25 give the QT entry checked below.
                 p.qcbInvCycle1.SelectedIndex = 2
                 p.qtbMonthYear1.Text = "01"
                 p.qtbMonthYear2.Text = "25"
             End Sub)
        ' QT is followed by 20250101 and 20250331, the period's first and last days in yyyyMMdd.
        Assert.Contains("QT2025010120250331", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bmi020LoadsItsLookupsAndSendsThem()
        Dim report As frmReport = PanelSteps.Open(F, "bmi020")
        Dim p As ucBMI020 = report.BMI020
        ' Terms, tax ID and customer type must each hold more than one entry once the panel opens.
        ' The job then carries EMPLOYEE though nothing was typed.
        Assert.True(F.Ui(Function() p.qcbTerms.Items.Count > 1 AndAlso p.qcbTaxID.Items.Count > 1 AndAlso p.qcbCustormerType.Items.Count > 1))
        Assert.Contains("EMPLOYEE", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bmi100NeedsAPlanForALevel()
        Dim report As frmReport = PanelSteps.Open(F, "bmi100")
        Dim p As ucBMI100 = report.BMI100
        Assert.Contains("If Plan Level is entered, Plan Code must be entered.", PanelSteps.Refused(F, report, Sub() p.qtxtLevel2.Text = "L"))
        ' Clearing it leaves no level or plan at all, and the panel then submits.
        F.Ui(Sub() p.qtxtLevel2.Text = "")
        Assert.Contains("bmi100st", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub


    ''' <summary>
    ''' Each row names a panel key and the program its job must start with. bm0820 sends BM0825, so
    ''' the two need not match.
    ''' </summary>
    <Theory>
    <InlineData("abt930", "ABT930")>
    <InlineData("bm0220", "BM0220")>
    <InlineData("bm0240", "BM0240")>
    <InlineData("bm0250", "BM0250")>
    <InlineData("bm0260", "BM0260")>
    <InlineData("bm0270", "BM0270")>
    <InlineData("bm0820", "BM0825")>
    Public Sub PanelSendsItsTitle(ByVal key As String, ByVal program As String)
        Dim report As frmReport = PanelSteps.Open(F, key)
        ' The title box is reached by its control name, so one test serves every row.
        F.Ui(Sub() PanelSteps.Find(report, "qtxtBxRpTitle").Text = "TITLE " & key)
        ' The job must begin with the program and a tab. The typed title must also be in
        ' F.JobLog's last entry.
        Assert.StartsWith(program & ControlChars.Tab, PanelSteps.Submit(F, report))
        Assert.Contains("TITLE " & key, F.JobLog.Last)
        PanelSteps.Close(F, report)
    End Sub

    ''' <summary>
    ''' Rows give the panel key and the names of its first level and plan boxes, which differ
    ''' between the package panels and the plan panels.
    ''' </summary>
    <Theory>
    <InlineData("bm0230", "qtxtPackageLevel1", "qtxtPackageCode1")>
    <InlineData("bm0800", "qtxtPackageLevel1", "qtxtPackageCode1")>
    <InlineData("bm0850", "qtxtPackageLevel1", "qtxtPackageCode1")>
    <InlineData("bm0900", "qtxtLevel1", "qtxtPlan1")>
    <InlineData("bm0920", "qtxtLevel1", "qtxtPlan1")>
    Public Sub PanelNeedsAPlanForALevel(ByVal key As String, ByVal level As String, ByVal plan As String)
        Dim report As frmReport = PanelSteps.Open(F, key)
        ' Level A with no plan is refused. Plan P7 then lets it through, and P7 must reach the
        ' job.
        Assert.Contains("If Plan Level is entered, Plan Code must be entered.", PanelSteps.Refused(F, report, Sub() PanelSteps.Find(report, level).Text = "A"))
        F.Ui(Sub() PanelSteps.Find(report, plan).Text = "P7")
        Assert.Contains("P7", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0900SendsTheChosenSortRunModeAndOrphanCode()
        Dim report As frmReport = PanelSteps.Open(F, "bm0900")
        Dim p As ucBM0900 = report.BM0900
        ' Title, sort index 1, run mode index 0, fiscal year 24 and orphan code index 1 are set
        ' together.
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "BM0900 TITLE"
                 p.qcmbBxSort.SelectedIndex = 1
                 p.qcmbBxRunMode.SelectedIndex = 0
                 p.qtxtFiscalYear.Text = "24"
                 p.qcmbOrphanedDed.SelectedIndex = 1
             End Sub)
        ' The exact layout is pinned: the title padded to 30 columns, then 2NN124, ten blanks and
        ' D. Moving any of these fields fails it.
        Assert.Contains("BM0900 TITLE".PadRight(30) & "2NN124" & Space(10) & "D", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0810And0830NeedBothPlansOfAPair()
        Dim report As frmReport = PanelSteps.Open(F, "bm0810")
        Dim p As ucBM0810 = report.BM0810
        ' New plan P2 with no old plan is refused. Then an old plan equal to the new one is
        ' refused.
        Assert.Contains("If New Plan is entered, Old Plan must be entered.", PanelSteps.Refused(F, report, Sub() p.qtxtPlanTo1.Text = "P2"))
        Assert.Contains("New Plan may not be equal to Old Plan.", PanelSteps.Refused(F, report, Sub() p.qtxtPlan1.Text = "P2"))
        ' Old plan P1 to new plan P2 passes and is sent. The same report stays open for the next
        ' check.
        F.Ui(Sub() p.qtxtPlan1.Text = "P1")
        Assert.Contains("P1", PanelSteps.Submit(F, report))
        Assert.Contains("Already changed plan P1, duplicates are not allowed.", PanelSteps.Refused(F, report, Sub()
                                                                                                                  p.qtxtPlan2.Text = "P1"
                                                                                                                  p.qtxtPlanTo2.Text = "P3"
                                                                                                              End Sub))
        ' In bm0830, plan add without plan have and plan have without plan add are each refused.
        ' P1 with P2 is then sent.
        report = PanelSteps.Open(F, "bm0830")
        Dim q As ucBM0830 = report.BM0830
        Assert.Contains("If Plan Add is entered, Plan Have must be entered.", PanelSteps.Refused(F, report, Sub() q.qtxtPlanTo1.Text = "P2"))
        Assert.Contains("If Plan Have is entered, Plan Add must be entered.", PanelSteps.Refused(F, report, Sub()
                                                                                                                 q.qtxtPlanTo1.Text = ""
                                                                                                                 q.qtxtPlan1.Text = "P1"
                                                                                                             End Sub))
        F.Ui(Sub() q.qtxtPlanTo1.Text = "P2")
        Assert.Contains("P2", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0810ClearGoesBackToReportOnly()
        Dim report As frmReport = PanelSteps.Open(F, "bm0810")
        Dim p As ucBM0810 = report.BM0810
        F.Ui(Sub() report.tlStrpBttnClear.PerformClick())
        ' Clear sets the run mode back to the Report Only item.
        Assert.Equal("Report Only", F.Ui(Function() CStr(p.qcmbBxRunMode.SelectedItem)))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bm0400And0410NeedTheirMaskDatesAndYear()
        Dim report As frmReport = PanelSteps.Open(F, "bm0400")
        Dim p As ucBM0400 = report.BM0400
        ' Index 0 of the mask list counts as no mask.
        Assert.Contains("Select a SSN Mask.", PanelSteps.Refused(F, report, Sub() p.qcmbBxSsnMask.SelectedIndex = 0))
        ' With the mask at index 1, a cleared election date is refused.
        Assert.Contains("Election date is required.", PanelSteps.Refused(F, report, Sub()
                                                                                         p.qcmbBxSsnMask.SelectedIndex = 1
                                                                                         p.qdtpElectionDate.ClearDate()
                                                                                     End Sub))
        ' bm0410 checks the year and then the end date. The mask is picked first so it is not what
        ' fails.
        report = PanelSteps.Open(F, "bm0410")
        Dim q As ucBM0410 = report.BM0410
        Assert.Contains("Benefit year is required.", PanelSteps.Refused(F, report, Sub()
                                                                                        q.qcmbBxSsnMask.SelectedIndex = 1
                                                                                        q.qtxtBxYr.Text = ""
                                                                                    End Sub))
        Assert.Contains("Dependent end date is required.", PanelSteps.Refused(F, report, Sub()
                                                                                              q.qtxtBxYr.Text = "23"
                                                                                              q.qdtpEndDate.ClearDate()
                                                                                          End Sub))
        ' The job holds year 23 followed directly by the end date in yyyyMMdd, e.g. 2320240305.
        F.Ui(Sub() q.qdtpEndDate.DateOnScreen = Today)
        Assert.Contains("23" & Today.ToString("yyyyMMdd"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub BmgafiNeedsAReport()
        Dim report As frmReport = PanelSteps.Open(F, "bmgafi")
        Dim p As ucBMGAMFidelity = report.BMGAFI
        Assert.Contains("Report must be selected", PanelSteps.Refused(F, report, Sub()
                                                                                      ' All four report buttons are unchecked, so none is
                                                                                      ' chosen.
                                                                                      For Each r As RadioButton In {p.rbBMOE01, p.rbBMOE02, p.rbBMOE03, p.rbBM0405}
                                                                                          r.Checked = False
                                                                                      Next
                                                                                  End Sub))
        ' Checking BMOE02 makes the job start with that report's name.
        F.Ui(Sub() p.rbBMOE02.Checked = True)
        Assert.StartsWith("BMOE02", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Bmgafi0401SendsABlankForTheMaskPrompt()
        Dim report As frmReport = PanelSteps.Open(F, "bmgafi")
        Dim p As ucBMGAMFidelity = report.BMGAFI
        F.Ui(Sub()
                 ' Selecting the BM0401 tab makes it the report submitted, with its election date
                 ' set to today.
                 p.tabctrlMain.SelectedTab = p.tabctrlBM0401
                 p.qdateElection2.DateOnScreen = Today
             End Sub)
        ' The job holds 1, a blank and the election date in yyyyMMdd, e.g. 1 20240305.
        Assert.Contains("1 " & Today.ToString("yyyyMMdd"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

End Class
