''' <summary>
''' The maintenance forms, each opened as the program opens them (EntryPoint.LoadProgram, or the
''' form Launch runs), entries made in the form, ending in the stand-in's data or the screen.
''' </summary>
<Collection("Program")>
Public Class MaintenanceFormTests
    ''' <summary>
    ''' The fixture shared by the xUnit collection "Program". Tests in one collection don't run in
    ''' parallel with each other, which matters here because they read and change the same
    ''' StandIn.BackEnd tables.
    ''' </summary>
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        ' xUnit builds a new instance for each test and passes the collection's fixture here.
        F = fixture
    End Sub

    ''' <summary>Loads the program as the tree node and the command line do; pyc010/pyb010 are then run
    ''' by Launch, the others shown by LoadProgram.</summary>
    Private Function Start(Of T As Form)(ByVal program As String) As T
        F.Ui(Sub()
                 EntryPoint.LoadProgram(program)
                 ' The My.Forms default instance is created on first access, and the same instance
                 ' is then shown.
                 If program = "pyc010" Then Global.RalviDor.My.MyProject.Forms.frmPYC010.Show()
                 If program = "pyb010" Then Global.RalviDor.My.MyProject.Forms.frmPYB010.Show()
             End Sub)
        ' The first visible open form of type T is returned, so a hidden instance of the same type
        ' is skipped.
        Return CType(ProgramFixture.WaitFor(Function() Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)), T)
    End Function

    ''' <summary>Runs a test as a user whose USERSEC entry for the program is rights (the stand-in's
    ''' user has narrower rights), putting the entry back afterwards.</summary>
    Private Shared Sub AsUser(ByVal program As String, ByVal rights As String, ByVal test As Action)
        ' The program's own entry is saved before it is replaced, so Finally can restore it.
        Dim own As String = EntryPoint._SecuritySettings(program)
        EntryPoint._SecuritySettings(program) = rights
        Try
            test()
        Finally
            ' It runs even when an assertion in test throws, so a failing test doesn't leave other
            ' tests with its rights.
            EntryPoint._SecuritySettings(program) = own
        End Try
    End Sub

    Private Shared Function Rows(ByVal table As String, ByVal field As String, ByVal value As String) As List(Of Dictionary(Of String, String))
        ' Only the stored field is trimmed, so value must be given without padding. For example,
        ' "02" matches a stored "02 ". The result is a materialized list.
        Return StandIn.BackEnd.Table(table).Where(Function(r) r(field).Trim = value).ToList
    End Function

    ''' <summary>The grid's row for a new entry (Add puts it last).</summary>
    Private Shared Function LastRow(ByVal grid As DataGridView) As DataGridViewRow
        ' The placeholder row the grid keeps for new entries is skipped. Last throws if there is
        ' no other row, failing the test.
        Return grid.Rows.Cast(Of DataGridViewRow).Last(Function(r) Not r.IsNewRow)
    End Function

    <Fact>
    Public Sub Pat010AddsSavesAndDeletesAnOtherAssignment()
        Dim form As frmPAT010 = Start(Of frmPAT010)("pat010")
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 Dim row As DataGridViewRow = LastRow(form.qgrdOtherAssignments)
                 form.qgrdOtherAssignments.CurrentCell = row.Cells(0)
                 ' The code is typed in lower case.
                 row.Cells(0).Value = "hist17"
                 row.Cells(1).Value = "US HISTORY"
                 row.Cells(2).Value = "HIS"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' The stored code is looked up as "HIST17", so the form stores the typed code in upper
        ' case; Single also rejects a double save.
        Dim saved = Rows("PERPAY.M_ASSIGN_MASTER", "PatAmCode", "HIST17").Single
        Assert.Equal({"US HISTORY", "HIS"}, {saved("PatAmName").Trim, saved("PatAmAbbr").Trim})
        F.Ui(Sub()
                 ' The grid shows the upper-case code as well.
                 Dim row As DataGridViewRow = form.qgrdOtherAssignments.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "HIST17")
                 form.qgrdOtherAssignments.CurrentCell = row.Cells(1)
             End Sub)
        ' UiAnswers returns the questions asked; exactly one delete question must appear, and it
        ' is answered Yes.
        Assert.Equal({"Do you want to delete this record?"}, F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes))
        Assert.Empty(Rows("PERPAY.M_ASSIGN_MASTER", "PatAmCode", "HIST17"))
        ' The row must be gone from both the table and the grid.
        Assert.False(F.Ui(Function() form.qgrdOtherAssignments.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(0).Value) = "HIST17")))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat010RefusesAnAssignmentWithoutCode()
        Dim form As frmPAT010 = Start(Of frmPAT010)("pat010")
        Dim before As Integer = StandIn.BackEnd.Table("PERPAY.M_ASSIGN_MASTER").Count
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 Dim row As DataGridViewRow = LastRow(form.qgrdOtherAssignments)
                 ' The code cell, cell 0, is never filled.
                 form.qgrdOtherAssignments.CurrentCell = row.Cells(1)
                 row.Cells(1).Value = "NO CODE"
                 row.Cells(2).Value = "NC"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        Assert.Contains("Code is required.", F.StatusMessage(form))
        Assert.Equal(before, StandIn.BackEnd.Table("PERPAY.M_ASSIGN_MASTER").Count)
        F.Ui(Sub()
                 ' The refused row is removed so Close has nothing unsaved to ask about.
                 form.qgrdOtherAssignments.RemoveRow(LastRow(form.qgrdOtherAssignments).Index)
                 form.Close()
             End Sub)
    End Sub

    Private Shared Function Requirements(ByVal kind As String, ByVal key As String) As String()
        ' Dist is compared as the three-character "005", not the "05" used by the payroll tables.
        ' Each row becomes its trimmed code followed directly by its type letter, so code HIST
        ' with type C would give "HISTC".
        Return StandIn.BackEnd.Table("HRPAT.REQ").Where(Function(r) r("Kind") = kind AndAlso r("Dist") = "005" AndAlso r("Key") = key).Select(Function(r) r("ReqCode").Trim & r("ReqType")).OrderBy(Function(c) c).ToArray
    End Function

    <Fact>
    Public Sub Pat030GetsAPresetAndSavesAnAddedRow()
        Dim form As frmPAT030 = Start(Of frmPAT030)("pat030")
        Dim before As String() = Requirements("P", "ENGPRE")
        ' The row count is returned as a string so it can be compared with before.Length & "".
        Dim added As String = F.Ui(Function()
                                       form.qtxtPresetCode.Text = "ENGPRE"
                                       form.tsbGetPreset.PerformClick()
                                       Return form.qgrdPresets.RowCount & ""
                                   End Function)
        Assert.Equal(before.Length & "", added)
        added = F.Ui(Function()
                         form.tsbAdd.PerformClick()
                         Dim cell As DataGridViewComboBoxCell = CType(LastRow(form.qgrdPresets).Cells("Code"), DataGridViewComboBoxCell)
                         Dim item As String = cell.Items.Cast(Of String).First(Function(i) Not before.Contains(Trim(Left(i, 8)) & "C") AndAlso Not i.Contains("NOT ON FILE"))
                         cell.Value = item
                         form.tsbSave.PerformClick()
                         Return Trim(Left(item, 8)) & "C"
                     End Function)
        ' The stored list must be the earlier one plus exactly the picked code.
        Assert.Equal(before.Concat({added}).OrderBy(Function(c) c), Requirements("P", "ENGPRE"))
        F.Ui(Sub()
                 form.qgrdPresets.CurrentCell = LastRow(form.qgrdPresets).Cells("Code")
                 form.tsbDelete.PerformClick()
                 form.tsbSave.PerformClick()
                 form.Close()
             End Sub)
        Assert.Equal(before, Requirements("P", "ENGPRE"))
    End Sub

    <Fact>
    Public Sub Pat040GetsACrossReferenceAndSavesARemovedRow()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        ' The key is the code padded to eight characters, then a letter for the chosen type. In
        ' these tests Assignment gives A, Position Number gives P and Job Code gives J, as in
        ' "ENG101  A", "000101  P" and "100200  J".
        Dim before As String() = Requirements("X", "ENG101  A")
        F.Ui(Sub()
                 form.qcmbType.Text = "Assignment"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("ENG101"))
                 form.tsbGetPreset.PerformClick()
             End Sub)
        ' The grid shows one row per stored entry.
        Assert.Equal(before.Length, F.Ui(Function() form.qgrdCrossRef.RowCount))
        F.Ui(Sub()
                 form.qgrdCrossRef.CurrentCell = form.qgrdCrossRef.Rows(0).Cells("Code")
                 form.tsbDeleteRow.PerformClick()
                 form.tsbSave.PerformClick()
             End Sub)
        ' Deleting one row and saving must remove exactly one stored entry.
        Assert.Equal(before.Length - 1, Requirements("X", "ENG101  A").Length)
        F.Ui(Sub()
                 form.tsbGetPreset.PerformClick()
                 form.tsbAdd.PerformClick()
                 ' tsbDelete, unlike tsbDeleteRow, removes the whole list for the key, so the
                 ' table ends empty for it.
                 form.tsbDelete.PerformClick()
                 form.Close()
             End Sub)
        Assert.Empty(Requirements("X", "ENG101  A"))
    End Sub

    <Fact>
    Public Sub Pat040GetsAnotherCodeWhileACodeIsBeingPicked()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        F.Ui(Sub()
                 form.qcmbType.Text = "Assignment"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("ENG101"))
                 form.tsbGetPreset.PerformClick()
                 form.tsbAdd.PerformClick()
                 form.qgrdCrossRef.Focus()
                 ' The current cell is put on the new row's code combo after focusing the grid.
                 form.qgrdCrossRef.CurrentCell = LastRow(form.qgrdCrossRef).Cells("Code")
                 ' The cell must already be in edit mode here. Otherwise EditingControl is Nothing
                 ' and setting SelectedIndex throws.
                 CType(form.qgrdCrossRef.EditingControl, ComboBox).SelectedIndex = 1
                 form.qcmbType.Text = "Position Number"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("000101"))
             End Sub)
        ' The pending pick raises a question, which is answered No. The grid must then show the
        ' newly chosen code's stored list, with the pending row gone.
        F.UiAnswers(Sub() form.tsbGetPreset.PerformClick(), DialogResult.No)
        ' Each row becomes the trimmed first eight characters of its code plus the first letter of
        ' its flag, the same layout as Requirements.
        Dim shown As String() = F.Ui(Function() form.qgrdCrossRef.Rows.Cast(Of DataGridViewRow).Select(Function(r) Trim(Left(CStr(r.Cells("Code").Value), 8)) & Left(CStr(r.Cells("Flag").Value), 1)).OrderBy(Function(c) c).ToArray)
        Assert.Equal(Requirements("X", "000101  P"), shown)
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat040GetsTwoCodesInARowWithoutTouchingTheGrid()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        Dim shown As String() = F.Ui(Function()
                                         form.qcmbType.Text = "Assignment"
                                         form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("ENG101"))
                                         form.tsbGetPreset.PerformClick()
                                         form.qcmbType.Text = "Position Number"
                                         form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("000101"))
                                         form.tsbGetPreset.PerformClick()
                                         ' Two Gets with no edit in between: the grid shows only
                                         ' the second code's list, with nothing kept from the
                                         ' first.
                                         Return form.qgrdCrossRef.Rows.Cast(Of DataGridViewRow).Select(Function(r) Trim(Left(CStr(r.Cells("Code").Value), 8)) & Left(CStr(r.Cells("Flag").Value), 1)).OrderBy(Function(c) c).ToArray
                                     End Function)
        Assert.Equal(Requirements("X", "000101  P"), shown)
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat040AsksBeforeClosingOnRowsASaveRefusedAsExisting()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        F.Ui(Sub()
                 form.qcmbType.SelectedItem = "Position Number"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("000101"))
                 form.tsbAdd.PerformClick()
                 Dim cell As DataGridViewComboBoxCell = CType(LastRow(form.qgrdCrossRef).Cells("Code"), DataGridViewComboBoxCell)
                 ' Item 1 is already in 000101's stored list, so the save is refused as existing.
                 ' No Get is run first.
                 cell.Value = cell.Items(1)
                 form.tsbSave.PerformClick()
             End Sub)
        Assert.Contains("This record already exists.", F.StatusMessage(form))
        ' The refused row still counts as unsaved, so Close asks exactly this question; answering
        ' No lets it close.
        Assert.Equal({"You have unsaved changes in this form. Do you want to save them before closing?"}, F.UiAnswers(Sub() form.Close(), DialogResult.No))
    End Sub

    <Fact>
    Public Sub Pat040StaysOpenWhenASaveOnCloseIsRefusedAfterAnEarlierSave()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        F.Ui(Sub()
                 form.qcmbType.SelectedItem = "Job Code"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("100200"))
                 form.tsbGetPreset.PerformClick()
                 form.tsbAdd.PerformClick()
                 Dim cell As DataGridViewComboBoxCell = CType(LastRow(form.qgrdCrossRef).Cells("Code"), DataGridViewComboBoxCell)
                 ' Item 1 is new for 100200, so this first save succeeds.
                 cell.Value = cell.Items(1)
                 form.tsbSave.PerformClick()
                 ' This second added row has no code, so the save on close fails.
                 form.tsbAdd.PerformClick()
             End Sub)
        F.UiAnswers(Sub() form.Close(), DialogResult.Yes)
        ' Yes runs the save, which is refused, so the form stays visible despite the earlier
        ' successful save.
        Assert.True(F.Ui(Function() form.Visible))
        Assert.Contains("Code is required.", F.StatusMessage(form))
        F.Ui(Sub()
                 form.tsbDelete.PerformClick()
                 form.Close()
             End Sub)
        Assert.Empty(Requirements("X", "100200  J"))
    End Sub

    <Fact>
    Public Sub Pat040GetsAnEmptyListWhenNoCodeIsPicked()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        Assert.Equal(0, F.Ui(Function()
                                 form.qcmbType.SelectedItem = "Job Code"
                                 ' With no code picked, Get Preset shows no rows rather than some
                                 ' other code's list.
                                 form.tsbGetPreset.PerformClick()
                                 Return form.qgrdCrossRef.RowCount
                             End Function))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat040DeleteRowOnAnEmptyGridLeavesItEmpty()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        Assert.Equal(0, F.Ui(Function()
                                 ' Delete Row on a grid with no rows must not throw and must leave
                                 ' it empty.
                                 form.tsbDeleteRow.PerformClick()
                                 Return form.qgrdCrossRef.RowCount
                             End Function))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat040AsksBeforeClosingOnAChangedCode()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        F.Ui(Sub()
                 form.qcmbType.SelectedItem = "Position Number"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("000101"))
                 form.tsbGetPreset.PerformClick()
                 Dim cell As DataGridViewComboBoxCell = CType(form.qgrdCrossRef.Rows(0).Cells("Code"), DataGridViewComboBoxCell)
                 ' The first row's code is changed to another real item, so the only change is an
                 ' edited code, not an added row.
                 cell.Value = cell.Items.Cast(Of String).First(Function(i) i <> CStr(cell.Value) AndAlso Not i.Contains("NOT ON FILE"))
             End Sub)
        ' An edited code alone is enough for Close to ask about unsaved changes.
        Assert.Equal({"You have unsaved changes in this form. Do you want to save them before closing?"}, F.UiAnswers(Sub() form.Close(), DialogResult.No))
    End Sub

    <Fact>
    Public Sub Pat040SavesANewListTwice()
        Dim form As frmPAT040 = Start(Of frmPAT040)("pat040")
        F.Ui(Sub()
                 form.qcmbType.SelectedItem = "Job Code"
                 form.qcmbCode.SelectedItem = form.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("200100"))
                 For Each item As Integer In {1, 2}
                     form.tsbAdd.PerformClick()
                     Dim cell As DataGridViewComboBoxCell = CType(LastRow(form.qgrdCrossRef).Cells("Code"), DataGridViewComboBoxCell)
                     ' Items 1 and 2 are added and saved one at a time, so the second save follows
                     ' a list the first save has just created.
                     cell.Value = cell.Items(item)
                     form.tsbSave.PerformClick()
                 Next
             End Sub)
        ' Both saves are stored; 200100 must have had no list before for this count to be 2.
        Assert.Equal(2, Requirements("X", "200100  J").Length)
        F.Ui(Sub()
                 ' tsbDelete removes the list again before closing.
                 form.tsbDelete.PerformClick()
                 form.Close()
             End Sub)
    End Sub

    Private Shared Function FormatFields(ByVal format As String) As String()
        Return StandIn.BackEnd.Table("PERPAY.PHST_D_FORMAT").Where(Function(r) Val(r("DiNo")) = 5 AndAlso r("FormatId") = format).Select(Function(r) r("LineIdArea") & r("LineIdNo").Trim & " " & r("FieldName").Trim).ToArray
    End Function

    ''' <summary>Picks a field in the field list and adds it at the default line, as the Add button does.</summary>
    Private Shared Sub AddField(ByVal form As frmJH0010, ByVal field As String, ByVal line As String)
        ' The default line tells Add where the field goes.
        form.qtxtDefaultLine.Text = line
        ' Earlier selections are cleared, so only this field is added.
        form.qlstBxFrom.ClearSelected()
        ' The list items are DataRowView rows; their FldName is trimmed before it is compared.
        form.qlstBxFrom.SelectedItem = form.qlstBxFrom.Items.Cast(Of DataRowView).First(Function(v) CStr(v("FldName")).Trim = field)
        form.qbttnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub Jh0010GetsAFormatAndSavesAnAddedField()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        Dim before As String() = FormatFields("0002")
        Dim shown As String = F.Ui(Function()
                                       form.qtxtFormatID.Text = "0002"
                                       form.tlStrpBttnGetFormat.PerformClick()
                                       ' Only rows with a non-blank first cell are counted, so
                                       ' blank rows in the grid are ignored.
                                       Return form.qtxtDescription.Text.Trim & "|" & form.qgrdFields.Rows.Cast(Of DataGridViewRow).Count(Function(r) Trim(CStr(r.Cells(0).Value)) <> "")
                                   End Function)
        Assert.Equal("SALARY HISTORY|" & before.Length, shown)
        F.Ui(Sub()
                 AddField(form, "HIRE-DATE", "D2")
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' The added field is stored last, after the existing fields in their earlier order.
        Assert.Equal(before.Concat({"D2 HIRE-DATE"}), FormatFields("0002"))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Jh0010SavesANewFormat()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0017"
                 form.qtxtDescription.Text = "T17 FORMAT"
                 AddField(form, "EMP-NAME", "D1")
                 AddField(form, "HIRE-DATE", "F1")
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' Single requires exactly one header row for the new format.
        Dim header = StandIn.BackEnd.Table("PERPAY.PHST_M_DI_FORMAT").Single(Function(r) r("FormatId") = "0017")
        Assert.Equal("T17 FORMAT", header("FormatName").Trim)
        ' The two fields are stored in the order they were added, each at its own line.
        Assert.Equal({"D1 EMP-NAME", "F1 HIRE-DATE"}, FormatFields("0017"))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Jh0010LooksUpAFieldNumberTypedAfterAFormatIsNotFound()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0099"
                 form.tlStrpBttnGetFormat.PerformClick()
             End Sub)
        ' The not-found format is reported in the status message, and the grid is left usable for
        ' typing.
        Assert.Contains("No records found for the entered Format", F.StatusMessage(form))
        Assert.Equal("PAY-RATE", F.Ui(Function()
                                          Dim row As DataGridViewRow = form.qgrdFields.Rows(0)
                                          form.qgrdFields.CurrentCell = row.Cells(0)
                                          row.Cells(0).Value = "3"
                                          ' Moving the current cell off the typed number is what
                                          ' the test waits on before reading the name cell.
                                          form.qgrdFields.CurrentCell = row.Cells(2)
                                          ' Field number 3 fills the next cell with PAY-RATE.
                                          Return Trim(CStr(row.Cells(1).Value))
                                      End Function))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Jh0010RefusesAFormatWithoutIdOrDescriptionOrWithATakenId()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        Dim before As Integer = StandIn.BackEnd.Table("PERPAY.PHST_M_DI_FORMAT").Count
        ' Each entry is a format ID, a description and the expected message: an empty ID, the
        ' existing ID 0001, and an empty description, tried one after another on the same open
        ' form.
        For Each entry As String() In {({"", "X", "Format ID is required."}), ({"0001", "X", "The Format ID already exists."}), ({"0099", "", "Format Description is required."})}
            F.Ui(Sub()
                     form.qtxtFormatID.Text = entry(0)
                     form.qtxtDescription.Text = entry(1)
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains(entry(2), F.StatusMessage(form))
        Next
        ' None of the three refused saves added a header row.
        Assert.Equal(before, StandIn.BackEnd.Table("PERPAY.PHST_M_DI_FORMAT").Count)
        F.Ui(Sub() form.Close())
    End Sub


    Private Shared Function Cycles() As String()
        ' Each cycle becomes its trimmed number and name, in table order; callers sort or search
        ' the result.
        Return StandIn.BackEnd.Table("PERPAY.PYH_M_REP_CYCLE").Select(Function(r) r("PyrcReportCycle").Trim & " " & r("PyrcName").Trim).ToArray
    End Function

    <Fact>
    Public Sub Pyc010ShowsCyclesAndRulesReadOnlyUnderTheUsersRights()
        Assert.Equal("111", Trim(EntryPoint._SecuritySettings("PYC010")))
        Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
        Assert.Equal(Cycles().OrderBy(Function(c) c), F.Ui(Function() form.qgrdCycles.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value).Trim & " " & CStr(r.Cells(1).Value).Trim).OrderBy(Function(c) c).ToArray))
        ' Save, Add and Delete are all disabled under these rights.
        Assert.Equal({False, False, False}, F.Ui(Function() {form.tlStrpBttnSave.Enabled, form.tlStrpBttnAdd.Enabled, form.tlStrpBttnDelete.Enabled}))
        UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbRules)
        UiNoPrompt(Sub()
                       form.rdSelection1.Checked = True
                       form.qcmbRepCycle1.SelectedValue = "01"
                       form.tlStrpBttnGetRules.PerformClick()
                   End Sub)
        ' The cycle is compared untrimmed here, unlike Rules, which trims it.
        Dim expected As String() = StandIn.BackEnd.Table("PERPAY.PYH_D_PAY_REP").Where(Function(r) r("PyprReportCycle") = "01").Select(Function(r) r("PyprPayName").Trim).OrderBy(Function(c) c).ToArray
        ' NotEmpty keeps the next assertion from passing on two empty lists.
        Assert.NotEmpty(expected)
        Assert.Equal(expected, F.Ui(Function() form.qgrdRules.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Pay Name").Value).Trim).OrderBy(Function(c) c).ToArray))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyc010SavesAndDeletesACycleAndKeepsOneInUse()
        AsUser("PYC010", "333", Sub()
            Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
            F.Ui(Sub()
                     form.tlStrpBttnAdd.PerformClick()
                     Dim row As DataGridViewRow = LastRow(form.qgrdCycles)
                     form.qgrdCycles.CurrentCell = row.Cells(0)
                     ' The new cycle's number is 17, and its name goes in cell 1.
                     row.Cells(0).Value = "17"
                     row.Cells(1).Value = "T17 CYCLE"
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains("17 T17 CYCLE", Cycles())
            ' Cycle 01 still has rules (see Pyc010ShowsCyclesAndRulesReadOnlyUnderTheUsersRights),
            ' so its delete must be refused as referenced, while the new cycle 17 must be deleted.
            ' Each delete question is answered Yes.
            For Each cycle As String In {"01", "17"}
                F.Ui(Sub() form.qgrdCycles.CurrentCell = form.qgrdCycles.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value).Trim = cycle).Cells(1))
                F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes)
                Assert.Contains(If(cycle = "01", "Cannot delete Report Cycle referenced", "Record deleted."), F.StatusMessage(form))
            Next
            ' 01 is still stored after its refused delete, and 17 is gone.
            Assert.Contains("01 MONTHLY CYCLE", Cycles())
            Assert.DoesNotContain("17 T17 CYCLE", Cycles())
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub


    ''' <summary>Runs a step and fails, answering Cancel, if it asks about unsaved changes.</summary>
    Private Sub UiNoPrompt(ByVal work As Action)
        ' BeginInvoke returns at once, so a message box the step opens cannot block this thread.
        Dim running As IAsyncResult = F.MainForm.BeginInvoke(work)
        ' The wait ends when the step finishes or when a form whose type is named MessageBoxForm
        ' is open, whichever comes first. OpenForms is copied before it is searched.
        Dim box As Object = ProgramFixture.WaitFor(Function() If(running.IsCompleted, CObj(True), Application.OpenForms.Cast(Of Form).ToArray.FirstOrDefault(Function(x) x.GetType.Name = "MessageBoxForm")))
        ' The box is answered Cancel before EndInvoke; otherwise EndInvoke would wait for a step
        ' still held by the box.
        If TypeOf box Is Form Then F.Ui(Sub() CType(box, Form).DialogResult = DialogResult.Cancel)
        F.MainForm.EndInvoke(running)
        ' The step is first run to its end, and only then does the test fail if a box appeared.
        Assert.False(TypeOf box Is Form, "The form asked about unsaved changes nobody made.")
    End Sub


    Private Shared Function SystemIds() As String()
        ' Each system ID becomes its trimmed ID, name and group, joined by spaces, in table order.
        Return StandIn.BackEnd.Table("SYSCTL.M_SYSTEM_ID").Select(Function(r) r("McsySystemId").Trim & " " & r("McsySystemName").Trim & " " & r("McsyGroup").Trim).ToArray
    End Function

    ''' <summary>Adds a system ID row on prd010's first tab and fills it as a user does.</summary>
    Private Shared Sub AddSystemId(ByVal form As frmPDR010, ByVal id As String, ByVal name As String, ByVal group As String)
        form.tlStrpBttnAdd.PerformClick()
        Dim row As DataGridViewRow = LastRow(form.qgrdID)
        form.qgrdID.CurrentCell = row.Cells(0)
        row.Cells(0).Value = id
        row.Cells(1).Value = name
        ' The row is only filled here; the caller saves it or removes it.
        row.Cells(2).Value = group
    End Sub

    <Fact>
    Public Sub Prd010SavesASystemId()
        ' The test runs under the rights string Y411Y.
        AsUser("PRD010", "Y411Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbSystemID)
            F.Ui(Sub()
                     AddSystemId(form, "T7", "T17 REPORTS", "PAYGRP")
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            ' The new ID is stored with its name and group.
            Assert.Contains("T7 T17 REPORTS PAYGRP", SystemIds())
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010RefusesADuplicateSystemId()
        AsUser("PRD010", "Y411Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbSystemID)
            Dim before As String() = SystemIds()
            F.Ui(Sub()
                     AddSystemId(form, "PY", "SECOND PAYROLL", "PAYGRP")
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains("Duplicate IDs are not allowed", F.StatusMessage(form))
            ' The table is unchanged, entry for entry.
            Assert.Equal(before, SystemIds())
            F.Ui(Sub()
                     ' The refused row is removed so Close has nothing to ask about.
                     form.qgrdID.RemoveRow(LastRow(form.qgrdID).Index)
                     form.Close()
                 End Sub)
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010GetsTheRulesOfAProgram()
        AsUser("PRD010", "Y111Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            ' Leaving a grid, Mono commits its untouched editor and the form takes that for an edit
            ' (Windows commits nothing); the edit is ended unchanged first, as on Windows.
            UiNoPrompt(Sub()
                           form.qgrdID.CancelEdit()
                           form.tabctrlReports.SelectedTab = form.tbRules
                       End Sub)
            UiNoPrompt(Sub()
                           form.qcmbSystemIDRS.SelectedValue = "PY"
                           form.qcmbProgram.SelectedIndex = form.qcmbProgram.FindString("PAY021")
                           ' The rule-set box is found by name among UcMFRuleSet1's own child
                           ' controls.
                           form.UcMFRuleSet1.Controls("qtbCode1").Text = "1"
                           form.tlStrpBttnGetRules.PerformClick()
                       End Sub)
            ' The table's begin and end districts are used untrimmed and the device as stored; the
            ' grid side trims only the device.
            Dim expected As String() = StandIn.BackEnd.Table("SYSCTL.D_RULE_SET").Where(Function(r) r("McrsSysId") = "PY" AndAlso r("McrsProg") = "PAY021" AndAlso r("McrsRuleSet") = "1").Select(Function(r) r("McrsBeginDi") & " " & r("McrsEndDi") & " " & r("McrsPrnDev")).ToArray
            Assert.NotEmpty(expected)
            ' Neither side is sorted, so the grid must list the rules in table order.
            Assert.Equal(expected, F.Ui(Function() form.qgrdRules.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("District From").Value) & " " & CStr(r.Cells("District To").Value) & " " & CStr(r.Cells("Device").Value).Trim).ToArray))
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub


    Private Shared Function Batch(ByVal number As String) As Dictionary(Of String, String)
        ' Returns Nothing when district 05 has no such batch
        ' (Pyb010RefusesABatchWithoutDescription relies on this), and throws if there are two.
        Return StandIn.BackEnd.Table("PERPAY.M_PAY_BATCH").SingleOrDefault(Function(r) r("PbcRefDist") = "05" AndAlso r("PbcNo") = number)
    End Function

    ''' <summary>Opens pyb010 on its batch profile and adds a row, which gets the next batch number.</summary>
    Private Function AddBatch(ByVal description As String) As frmPYB010
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 ' Profile 3 lists batches, so Add here creates a batch, not a batch site.
                 form.mnuProfile3.PerformClick()
                 form.tlStrpBttnAdd.PerformClick()
                 Dim row As DataGridViewRow = LastRow(form.qgrdBatches)
                 form.qgrdBatches.CurrentCell = row.Cells("PbcDesc")
                 row.Cells("PbcDesc").Value = description
                 row.Cells("PbcPaySched").Value = "CERT10"
                 row.Cells("PbcPayrollBeg").Value = "03"
                 ' The row is left unsaved; each caller decides whether to save it, act on it or
                 ' remove it.
                 row.Cells("PbcPayrollEnd").Value = "03"
             End Sub)
        Return form
    End Function

    Private Shared Function NextBatchNumber() As String
        ' The highest district-05 number is taken as an integer, increased by one and padded to
        ' four digits, so a highest "0002" gives "0003". Max throws if district 05 has no batches.
        Return CStr(StandIn.BackEnd.Table("PERPAY.M_PAY_BATCH").Where(Function(r) r("PbcRefDist") = "05").Max(Function(r) CInt(r("PbcNo"))) + 1).PadLeft(4, "0"c)
    End Function

    <Fact>
    Public Sub Pyb010SavesAnAddedBatchUnderTheNextNumber()
        Dim number As String = NextBatchNumber()
        Dim form As frmPYB010 = AddBatch("T17 SAVED BATCH")
        ' The form numbers the added row the same way before it is saved.
        Assert.Equal(number, F.Ui(Function() CStr(LastRow(form.qgrdBatches).Cells("PbcNo").Value)))
        F.Ui(Sub() form.tlStrpBttnSave.PerformClick())
        ' The saved batch starts with status O.
        Assert.Equal({"T17 SAVED BATCH", "O"}, {Batch(number)("PbcDesc").Trim, Batch(number)("PbcStatus")})
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010OpensAnAddedBatchFromTheActionMenu()
        Dim number As String = NextBatchNumber()
        Dim form As frmPYB010 = AddBatch("T17 OPENED BATCH")
        F.Ui(Sub() form.mnuActionOpen.PerformClick())
        Assert.Equal({"T17 OPENED BATCH", "O"}, {Batch(number)("PbcDesc").Trim, Batch(number)("PbcStatus")})
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010RefusesABatchWithoutDescription()
        Dim number As String = NextBatchNumber()
        Dim form As frmPYB010 = AddBatch("")
        F.Ui(Sub() form.tlStrpBttnSave.PerformClick())
        Assert.Contains("Description is required.", F.StatusMessage(form))
        ' The refused batch is not stored under the next number.
        Assert.Null(Batch(number))
        F.Ui(Sub()
                 form.qgrdBatches.RemoveRow(LastRow(form.qgrdBatches).Index)
                 form.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Pyb010ClosesABatchAtTheUsersSite()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 ' The form opens on profile 1, so the rows are batch sites; the site row for
                 ' batch 0001 and site 0001 is picked.
                 Dim row As DataGridViewRow = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("PbsNo").Value).StartsWith("0001") AndAlso CStr(r.Cells("PbsSite").Value) = "0001")
                 form.qgrdBatches.CurrentCell = row.Cells("PbsNo")
                 form.mnuActionClose.PerformClick()
             End Sub)
        Dim site = StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Single(Function(r) r("PbsRefDist") = "05" AndAlso r("PbsNo") = "0001" AndAlso r("PbsSite") = "0001")
        ' Close on a batch site stores status C for that site row.
        Assert.Equal("C", site("PbsStatus"))
        F.Ui(Sub() form.Close())
    End Sub


    <Fact>
    Public Sub CrdispShowsTheEmployeesCredentials()
        Dim form As frmCRISP = Start(Of frmCRISP)("crdisp")
        F.Ui(Sub()
                 ' The number is typed with dashes, while D_EMP_CRED stores it without them, and
                 ' the search still finds its rows.
                 form.qtxtSSN.Text = "123-45-6789"
                 form.tsbSearch.PerformClick()
             End Sub)
        Dim expected As Integer = StandIn.BackEnd.Table("PERPAY.D_EMP_CRED").Where(Function(r) r("EcrdSsn") = "123456789").Count
        ' NotEqual keeps the count check from passing on an employee with no credentials.
        Assert.NotEqual(0, expected)
        Assert.Equal({"GARCIA", "MARIA", expected.ToString}, F.Ui(Function() {form.txtLastName.Text.Trim, form.txtFirstName.Text.Trim, form.qgrdCredentials.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow).ToString}))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub CrdispReportsAnUnknownEmployeeOrABadNumber()
        Dim form As frmCRISP = Start(Of frmCRISP)("crdisp")
        ' Each entry pairs a typed number with its expected message: an unknown but well-formed
        ' number, and one too short to be valid.
        For Each entry As String() In {({"999-99-9999", "The entered employee was not found."}), ({"12345", "Invalid SSN or SEID"})}
            F.Ui(Sub()
                     form.qtxtSSN.Text = entry(0)
                     form.tsbSearch.PerformClick()
                 End Sub)
            Assert.Contains(entry(1), F.StatusMessage(form))
            ' After either refusal the name box is left empty.
            Assert.Equal("", F.Ui(Function() form.txtLastName.Text.Trim))
        Next
        F.Ui(Sub() form.Close())
    End Sub


    <Fact>
    Public Sub SnapshotChoiceIsWrittenBackToPaysub()
        Dim report As frmReport = F.OpenFromTree("PAYSUB")
        ' The panel is waited for until the report has created it, since OpenFromTree can return
        ' before that.
        Dim panel As ucPaysub = CType(ProgramFixture.WaitFor(Function() F.Ui(Function() If(report.PAYSUB1 IsNot Nothing AndAlso report.PAYSUB1.Created, report.PAYSUB1, Nothing))), ucPaysub)
        Dim enabled As Boolean = F.Ui(Function()
                                          panel.qtbCntrlPaySub1.SelectedIndex = 2
                                          Dim save As DataGridViewRow = panel.qgrdNtLstRpt.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("Reports").Value).StartsWith("Save"))
                                          ' The panel's second tab has a Save report row; it is
                                          ' ticked before moving on.
                                          save.Cells(0).Value = True
                                          panel.qtbCntrlPaySub1.SelectedIndex = 3
                                          ' The snapshot group is enabled only after that tick, as
                                          ' read on the next tab.
                                          Return panel.qgrpBxSnapshot.Enabled
                                      End Function)
        Assert.True(enabled)
        Dim snapshot As frmSnapshot = F.OpenWindow(Of frmSnapshot)(Sub() panel.qbttnSnapshot.PerformClick())
        Dim names As String() = StandIn.BackEnd.Table("HRXSUB.SNAPSHOT").Where(Function(r) r("Dist") = "05").Select(Function(r) r("Name")).ToArray
        ' The snapshot window lists district 05's snapshot names in table order.
        Assert.Equal(names, F.Ui(Function() snapshot.qlstBxSnapshot.Items.Cast(Of Object).Select(Function(i) CStr(i).Trim).ToArray))
        F.Ui(Sub()
                 ' Index 1 needs at least two snapshots, or setting it throws.
                 snapshot.qlstBxSnapshot.SelectedIndex = 1
                 snapshot.tlStrpBttnReturn.PerformClick()
             End Sub)
        ' Return writes the picked name back into the panel's snapshot name box.
        Assert.Equal(names(1), F.Ui(Function() panel.qtxtBxSnapName.Text.Trim))
        F.Ui(Sub() report.Close())
    End Sub


    <Fact>
    Public Sub Pay328HelpShowsTheCustomMessageWhichPrintsAndCloses()
        Dim report As frmReport = F.OpenFromTree("PAY328SD")
        Dim panel As ucPAY328 = CType(ProgramFixture.WaitFor(Function() F.Ui(Function() If(report.PAY328 IsNot Nothing AndAlso report.PAY328.Created, report.PAY328, Nothing))), ucPAY328)
        F.Ui(Sub() panel.tabctrlReports.SelectedTab = panel.tabSSN)
        ' On the SSN tab, Button1 opens the custom message window.
        Dim message As frmCustomMessage = F.OpenWindow(Of frmCustomMessage)(Sub() panel.Button1.PerformClick())
        Assert.Contains("You do NOT have PAYEIS defined", F.Ui(Function() message.lblMessage.Text))
        ' Two buttons are labelled Ok and Print Message; the third is hidden.
        Assert.Equal({"Ok", "Print Message", False}, F.Ui(Function() New Object() {message.btnCustom1.Text, message.btnCustom2.Text, message.btnCustom3.Visible}))
        F.Ui(Sub() message.btnCustom2.PerformClick())
        ' Print Message writes a picture named after the message window into the runtime folder.
        Assert.NotEmpty(IO.Directory.GetFiles(F.Runtime, message.Name & "-*.png"))
        ' Printing leaves the message open.
        Assert.True(F.Ui(Function() message.Visible))
        F.Ui(Sub() message.btnCustom1.PerformClick())
        ' Ok hides the window, and CustomResult then records the first button.
        ProgramFixture.WaitFor(Function() F.Ui(Function() Not message.Visible))
        Assert.Equal(frmCustomMessage.Result.Button1, F.Ui(Function() message.CustomResult))
        F.Ui(Sub() report.Close())
    End Sub


    <Fact>
    Public Sub Prd010SavesAProgramOfASystemId()
        ' The test runs under the rights string Y141Y.
        AsUser("PRD010", "Y141Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            UiNoPrompt(Sub()
                           form.qgrdID.CancelEdit()
                           form.tabctrlReports.SelectedTab = form.tbPrograms
                       End Sub)
            UiNoPrompt(Sub()
                           form.qcmbSystemID.SelectedValue = "PY"
                           form.tlStrpBttnAdd.PerformClick()
                           Dim row As DataGridViewRow = LastRow(form.qgrdPrograms)
                           ' The current cell is put on the description column before the row is
                           ' filled.
                           form.qgrdPrograms.CurrentCell = row.Cells(1)
                           row.Cells(0).Value = "PAY917"
                           row.Cells(1).Value = "T17 PROGRAM"
                           row.Cells(2).Value = "PAY917J"
                           form.tlStrpBttnSave.PerformClick()
                       End Sub)
            Dim saved = StandIn.BackEnd.Table("SYSCTL.D_PROGRAM").SingleOrDefault(Function(r) r("McpgProg") = "PAY917")
            Assert.NotNull(saved)
            ' The new program is stored under the system ID chosen in qcmbSystemID, with its
            ' trimmed description and name.
            Assert.Equal({"PY", "T17 PROGRAM", "PAY917J"}, {saved("McpgSysId"), saved("McpgDesc").Trim, saved("McpgJcwName").Trim})
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub

    ''' <summary>Opens prd010 on its rules tab with PY's PAY021 and the rule set chosen.</summary>
    Private Function StartRules(ByVal ruleSet As String) As frmPDR010
        Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
        UiNoPrompt(Sub()
                       ' Ends the ID grid's edit unchanged before leaving it, for the reason given
                       ' in Prd010GetsTheRulesOfAProgram.
                       form.qgrdID.CancelEdit()
                       form.tabctrlReports.SelectedTab = form.tbRules
                   End Sub)
        UiNoPrompt(Sub()
                       form.qcmbSystemIDRS.SelectedValue = "PY"
                       form.qcmbProgram.SelectedIndex = form.qcmbProgram.FindString("PAY021")
                       ' Focus goes to the rule-set box before typing and then moves to the
                       ' program combo, so the box is left after typing, as a user tabbing on
                       ' would leave it.
                       form.UcMFRuleSet1.Controls("qtbCode1").Focus()
                       form.UcMFRuleSet1.Controls("qtbCode1").Text = ruleSet
                       form.qcmbProgram.Focus()
                   End Sub)
        Return form
    End Function

    <Fact>
    Public Sub Prd010CopiesRulesAndSavesThemUnderANewRuleSetThenGoesToTheNextProgram()
        ' The test runs under the rights string Y113Y.
        AsUser("PRD010", "Y113Y", Sub()
            Dim form As frmPDR010 = StartRules("3")
            F.Ui(Sub()
                     form.qcmbSystemIDRSCopy.SelectedValue = "PY"
                     form.qcmbProgramCopy.SelectedIndex = form.qcmbProgramCopy.FindString("PAY021")
                     form.qcmbRuleSet.SelectedValue = "1"
                     ' Rule set 1 of PY's PAY021 is copied into the rule set already chosen, 3.
                     form.tlStrpBttnCopyRules.PerformClick()
                 End Sub)
            ' Save and Next becomes usable only after the copy.
            Assert.True(F.Ui(Function() form.tsbSaveAndNext.Enabled))
            F.Ui(Sub() form.tsbSaveAndNext.PerformClick())
            ' The copied lines are stored under rule set 3, equal to rule set 1's.
            Assert.Equal(RuleLines("1"), RuleLines("3"))
            ' After saving, the form moves on to the next program, PAY320.
            Assert.Equal("PAY320", F.Ui(Function() CStr(form.qcmbProgram.SelectedValue).Trim))
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010OpensTheReportOfItsTabWhichSubmits()
        AsUser("PRD010", "Y111Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            UiNoPrompt(Sub()
                           form.qgrdID.CancelEdit()
                           form.tabctrlReports.SelectedTab = form.tbPrograms
                       End Sub)
            Dim report As frmReport = F.OpenWindow(Of frmReport)(Sub() form.tlsbReport.PerformClick())
            ' From the programs tab, the report opened is prd110's.
            Assert.Equal("prd110", frmReport.selTree)
            Assert.Contains("( PRD110 )", F.Ui(Function() report.Text))
            F.Ui(Sub() report.PRD100.qtxtBxRpTitle.Text = "T17 DISTRIBUTION")
            ' The typed report title must appear in the submitted job text.
            Assert.Contains("T17 DISTRIBUTION", PanelSteps.Submit(F, report))
            F.Ui(Sub()
                     report.Close()
                     form.Close()
                 End Sub)
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010WritesTheShownGridOut()
        AsUser("PRD010", "Y111Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "qgrdID.txt")
            ' The output file is deleted first, so a file from an earlier run cannot pass the
            ' check.
            IO.File.Delete(file)
            F.Ui(Sub() form.tsbGridoutput.PerformClick())
            Dim lines As String() = IO.File.ReadAllLines(file)
            ' The file has one line per stored system ID plus one more line.
            Assert.Equal(SystemIds().Length + 1, lines.Length)
            For Each id As String In SystemIds()
                ' The first two characters of each ID string are its whole ID for two-character
                ' IDs such as PY or T7; each must start a line, followed by a tab.
                Assert.Contains(lines, Function(l) l.StartsWith(id.Substring(0, 2) & vbTab))
            Next
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub

    <Fact>
    Public Sub Jh0010SavesAFieldMovedUp()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        Dim before As String() = FormatFields("0001")
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0001"
                 form.tlStrpBttnGetFormat.PerformClick()
                 ' Row 1 is the second field; Move Up puts it first.
                 form.qgrdFields.CurrentCell = form.qgrdFields.Rows(1).Cells(0)
                 form.btnMoveUp.PerformClick()
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' FormatFields keeps table order, so the stored first two fields must be swapped and the
        ' rest unchanged.
        Assert.Equal({before(1), before(0)}.Concat(before.Skip(2)), FormatFields("0001"))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Jh0010SavesANewFormatCopiedFromAnother()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0018"
                 form.qtxtCopyFrom.Text = "0001"
                 ' Retrieve loads format 0001's fields under the new ID 0018 before a description
                 ' is given.
                 form.tlStrpBttnRetrieve.PerformClick()
                 form.qtxtDescription.Text = "T17 COPY"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        Assert.Equal("T17 COPY", StandIn.BackEnd.Table("PERPAY.PHST_M_DI_FORMAT").Single(Function(r) r("FormatId") = "0018")("FormatName").Trim)
        ' The copy stores the same fields at the same lines as 0001, in the same order.
        Assert.Equal(FormatFields("0001"), FormatFields("0018"))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010ReopensAClosedBatch()
        ' This is a precondition: batch 0001 must be stored as closed, C.
        Assert.Equal("C", Batch("0001")("PbcStatus"))
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 form.mnuProfile3.PerformClick()
                 form.qgrdBatches.CurrentCell = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("PbcNo").Value) = "0001").Cells("PbcDesc")
                 form.mnuActionReOpen.PerformClick()
             End Sub)
        ' ReOpen stores status O.
        Assert.Equal("O", Batch("0001")("PbcStatus"))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010ReleasesABatchAndAllItsSites()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 form.mnuProfile3.PerformClick()
                 form.qgrdBatches.CurrentCell = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("PbcNo").Value) = "0002").Cells("PbcDesc")
                 form.mnuActionReleaseAll.PerformClick()
             End Sub)
        Assert.Equal("R", Batch("0002")("PbcStatus"))
        Dim sites = StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Where(Function(r) r("PbsRefDist") = "05" AndAlso r("PbsNo") = "0002").Select(Function(r) r("PbsStatus")).ToArray
        ' NotEmpty keeps Assert.All from passing when batch 0002 has no site rows.
        Assert.NotEmpty(sites)
        ' Release All must set every site row of the batch to R, along with the batch itself.
        Assert.All(sites, Sub(s) Assert.Equal("R", s))
        F.Ui(Sub() form.Close())
    End Sub

End Class
