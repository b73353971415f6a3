''' <summary>
''' Smaller forms (hour rates, CMM, batch definitions), each opened from its caller with the data its startup preloads; the designers
''' that read resources; the GL account lookup run from a panel.
''' </summary>
<Collection("Program")>
Public Class FormTests
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    ''' <summary>Loads the program's data as the start does, then shows its form as Launch's routing does.</summary>
    Private Function Start(Of T As Form)(ByVal program As String, ByVal form As Func(Of T)) As T
        F.Ui(Sub()
                 EntryPoint.LoadProgram(program)
                 form().Show()
             End Sub)
        ' The first visible form of type T is taken, so each test closes its form before starting
        ' the same program again. Otherwise a form left visible from before would be returned
        ' instead of the new one.
        Return CType(ProgramFixture.WaitFor(Function() Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)), T)
    End Function

    <Fact>
    Public Sub HourRateShowsTheDistrictsAndLocations()
        ' The form comes from the My.Forms default instance, the same object the program's own
        ' code reaches, rather than from New.
        Dim form As frmHOURRATE = Start("hourrate", Function() Global.RalviDor.My.MyProject.Forms.frmHOURRATE)
        ' The district box must open on the entry beginning "05 - ". Both the district and
        ' location lists must hold more than one entry.
        Assert.StartsWith("05 - ", F.Ui(Function() CStr(form.cmbDistrict.SelectedItem)))
        Assert.True(F.Ui(Function() form.cmbDistrict.Items.Count > 1 AndAlso form.lstLocations.Items.Count > 1))
        F.Ui(Sub() form.btnClose.PerformClick())
    End Sub

    <Fact>
    Public Sub CmmListsTheDistrictsJobCodes()
        Dim form As frmCMM = Start("hrcmmap", Function() Global.RalviDor.My.MyProject.Forms.frmCMM)
        Dim codes As String() = F.Ui(Function() form.qgrdJobCodes.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray)
        ' Val turns "05" and "5" alike into 5, so either form of the stored district matches.
        ' Codes are trimmed of their padding before they are compared.
        Dim expected As String() = StandIn.BackEnd.Table("PERPAY.M_JOB_CODE").Where(Function(r) Val(r("Dist")) = 5).Select(Function(r) r("Code").Trim).ToArray
        ' Without this, a table with no district-5 codes would let an empty grid match an empty
        ' expectation.
        Assert.NotEmpty(expected)
        ' Both sides are sorted, so the grid's row order does not matter.
        Assert.Equal(expected.OrderBy(Function(c) c), codes.Where(Function(c) c <> "").OrderBy(Function(c) c))
        F.Ui(Sub() form.btnClose.PerformClick())
    End Sub

    <Fact>
    Public Sub Pyb000SavesDefinitionsWhichTheNextLoadReadsBack()
        Dim form As frmPYB000 = Start("pyb000", Function() Global.RalviDor.My.MyProject.Forms.frmPYB000)
        Assert.Equal("Update Complete", Edit(form, Sub() form.tlStrpBttnAdd.PerformClick(), "T9X1", "01-0000-0-1100-1000"))
        ' Edit typed only the code and account, so the stored district 05 and site 0001 must come
        ' from what the form filled in itself.
        Assert.Equal({"05", "0001", "01-0000-0-1100-1000"}, Stored("T9X1").Select(Function(r) {r("Dist"), r("PbdSite"), r("PbdAcctclass")}).Single)
        F.Ui(Sub() form.tlStrpBttnClose.PerformClick())
        ' The form is started again after Close, so the second Edit must find T9X1 among the rows
        ' this load read from the table.
        form = Start("pyb000", Function() Global.RalviDor.My.MyProject.Forms.frmPYB000)
        ' Passing Nothing makes Edit edit the loaded T9X1 row instead of adding one.
        Assert.Equal("Update Complete", Edit(form, Nothing, "T9X1", "01-0000-0-2100-1000"))
        Assert.Equal("01-0000-0-2100-1000", Stored("T9X1").Single()("PbdAcctclass"))
        ' The delete asks for confirmation, which is answered Yes. The table is checked only after
        ' the following Save.
        F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes)
        F.Ui(Sub() form.tlStrpBttnSave.PerformClick())
        Assert.Empty(Stored("T9X1"))
        F.Ui(Sub() form.tlStrpBttnClose.PerformClick())
    End Sub

    ''' <summary>Runs the step (Add; Nothing edits the loaded row of that code), enters the code and
    ''' account on the row, presses Save and gives the status.</summary>
    Private Function Edit(ByVal form As frmPYB000, ByVal first As Action, ByVal code As String, ByVal account As String) As String
        Return F.Ui(Function()
                        If first IsNot Nothing Then first()
                        ' After Add, the row wanted is the last one whose code is blank. When
                        ' editing, it is the last one holding the code. For example, Edit(form,
                        ' Nothing, "T9X1", ...) looks for "T9X1". The grid's new row is skipped,
                        ' and Last throws if nothing matches.
                        Dim row As DataGridViewRow = form.qgrdDefs.Rows.Cast(Of DataGridViewRow).Last(Function(r) Not r.IsNewRow AndAlso CStr(r.Cells("TransactionCode").Value).Trim = If(first Is Nothing, code, ""))
                        form.qgrdDefs.CurrentCell = row.Cells("Account")
                        row.Cells("TransactionCode").Value = code
                        row.Cells("Account").Value = account
                        form.tlStrpBttnSave.PerformClick()
                        ' The status label's text is the result, and the tests expect "Update
                        ' Complete".
                        Return form.lblStatus.Text
                    End Function)
    End Function

    Private Function Stored(ByVal code As String) As List(Of Dictionary(Of String, String))
        ' Codes are trimmed before comparing, so padded PbdCode values still match.
        Return StandIn.BackEnd.Table("PERPAY.M_PAY_BATCH_DEF").Where(Function(r) r("PbdCode").Trim = code).ToList
    End Function

    <Fact>
    Public Sub Pyb010CopyAddsTheCopiedBatchToTheBatchTable()
        Dim main As frmPYB010 = Start("pyb010", Function() Global.RalviDor.My.MyProject.Forms.frmPYB010)
        Dim copy As frmPYB010Copy = F.OpenWindow(Of frmPYB010Copy)(Sub() main.tlStrpBttnCopy.PerformClick())
        Dim source As DataRowView = F.Ui(Function()
                                              ' The first batch in the list is the source. Its row
                                              ' is kept so its pay schedule and payroll begin can
                                              ' be compared with the copy's.
                                              copy.cmbBatch.SelectedIndex = 0
                                              copy.txtNewBatch.Text = "9901"
                                              copy.txtDesc.Text = "T9 COPY"
                                              Return CType(copy.cmbBatch.SelectedItem, DataRowView)
                                          End Function)
        F.Ui(Sub() copy.btnCopy.PerformClick())
        ' SingleOrDefault gives Nothing when no row has PbcNo 9901, which the next assert reports.
        ' It throws if more than one row has that number.
        Dim added As DataRow = F.Ui(Function() main.dtPayBatch.Select("PbcNo = '9901'").SingleOrDefault)
        Assert.NotNull(added)
        Assert.Equal({"T9 COPY", "A", CStr(source("PbcPaySched")), CStr(source("PbcPayrollBeg"))},
                     {CStr(added("PbcDesc")), CStr(added("RowChanged")), CStr(added("PbcPaySched")), CStr(added("PbcPayrollBeg"))})
        F.Ui(Sub()
                 ' Delete followed by AcceptChanges takes the copied row out of dtPayBatch
                 ' altogether, so batch 9901 is gone for later tests.
                 added.Delete()
                 main.dtPayBatch.AcceptChanges()
                 main.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryDesignerThatReadsResourcesBuilds()
        Dim faults As New List(Of String)
        ' New String(9) {} has ten elements, indexes 0 to 9.
        Dim makers As New List(Of Func(Of Control)) From {
            Function() New frmMain, Function() New frmReport, Function() New frmCRISP, Function() New frmJH0010,
            Function() New frmMasterFileSelect("pat030", "preset", "005"),
            Function() New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.BargainingUnit, 10, New String(9) {}, ""),
            Function() New frmPAT010, Function() New frmPAT030, Function() New frmPAT040, Function() New frmPDR010,
            Function() New frmPYB010, Function() New frmPYC010, Function() New frmSnapshot, Function() New frmBenefitsMgmt,
            Function() New ucPAY833, Function() New ucPCN900EG, Function() New ucPay830, Function() New ucSBFDTR}
        For Each make As Func(Of Control) In makers
            F.Ui(Sub()
                     ' Failures are collected instead of thrown, so a single run names every
                     ' designer that fails, each as its exception type and message.
                     Try
                         ' Each control is disposed straight after construction, so only building
                         ' it is tested.
                         make().Dispose()
                     Catch ex As Exception
                         faults.Add(ex.GetType.Name & ": " & ex.Message)
                     End Try
                 End Sub)
        Next
        Assert.Empty(faults)
    End Sub

    <Fact>
    Public Sub AccountLookupGivesThePickedAccountToThePanel()
        Dim report As frmReport = PanelSteps.Open(F, "bmi020")
        Dim p As ucBMI020 = report.BMI020
        ' The user double-clicks the account box, which asks for the lookup.
        Dim lookup As Form = F.OpenWindow(Of Form)(Sub()
                                                       ' The first TextBox inside qacCreditAccount is the
                                                       ' box the user double-clicks.
                                                       Dim box As TextBox = p.qacCreditAccount.Controls.OfType(Of TextBox).First
                                                       ' Control.OnDoubleClick is protected, so reflection
                                                       ' is used to raise the DoubleClick event as a real
                                                       ' double-click would.
                                                       GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
                                                   End Sub)
        Dim account As String = F.Ui(Function()
                                         Dim list As ListView = lookup.Controls.OfType(Of ListView).Single
                                         ' The second entry is chosen, and the test expects its
                                         ' text to be 0100008011.
                                         list.Items(1).Selected = True
                                         lookup.Controls.OfType(Of Button).Single.PerformClick()
                                         Return list.Items(1).Text
                                     End Function)
        Assert.Equal("0100008011", account)
        ' The panel is polled until its ClipText equals the picked account, instead of being read
        ' once.
        ProgramFixture.WaitFor(Function() F.Ui(Function() p.qacCreditAccount.ClipText = account), 10)
        PanelSteps.Close(F, report)
    End Sub

End Class
