''' <summary>frmJH0010's retrieve and removed rows, the PAT forms' reports, grid output and Save &amp; Close,
''' and frmCRISP's credential details, as a user works them.</summary>
Partial Public Class MaintenanceFormTests

    <Fact>
    Public Sub Jh0010SavesARemovedFieldWhichTheNextGetShows()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        ' The stored fields of format 0002 are read before anything is removed.
        Dim before As String() = FormatFields("0002")
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0002"
                 form.tlStrpBttnGetFormat.PerformClick()
                 ' Remove acts on the current row, so row 0 is made current first.
                 form.qgrdFields.CurrentCell = form.qgrdFields.Rows(0).Cells(0)
                 form.qbttnRemove.PerformClick()
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' Removing the first field should leave the stored list as before without its first entry.
        ' For example, {a, b, c} becomes {b, c}.
        Assert.Equal(before.Skip(1), FormatFields("0002"))
        F.Ui(Sub() form.Close())
        form = Start(Of frmJH0010)("jh0010")
        Assert.Equal(FormatFields("0002"), F.Ui(Function()
                                                   form.qtxtFormatID.Text = "0002"
                                                   form.tlStrpBttnGetFormat.PerformClick()
                                                   ' Each grid row gives column 3 and column 1, trimmed
                                                   ' and joined by a space, the shape FormatFields is
                                                   ' compared in. Rows blank in column 0 are skipped,
                                                   ' such as the new row, whose Nothing becomes ""
                                                   ' through CStr.
                                                   Return form.qgrdFields.Rows.Cast(Of DataGridViewRow).Where(Function(r) Trim(CStr(r.Cells(0).Value)) <> "").Select(Function(r) CStr(r.Cells(3).Value).Trim & " " & CStr(r.Cells(1).Value).Trim).ToArray
                                               End Function))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Jh0010RetrievesAnotherDistrictsFormatToEditOrRefusesTheCopy()
        Dim form As frmJH0010 = Start(Of frmJH0010)("jh0010")
        ' Each entry is a format ID, a Copy From value and the message expected. "0019" with no
        ' Copy From is refused as needing one. The existing "0001" with Copy From "0002" is
        ' refused for having one. "0019" copying "0077" is refused because "0077" is not found.
        For Each entry As String() In {({"0019", "", "Copy From is required"}), ({"0001", "0002", "The Format ID already exists, no Copy From may be entered."}), ({"0019", "0077", "Copy From format not found."})}
            F.Ui(Sub()
                     form.qtxtFormatID.Text = entry(0)
                     form.qtxtCopyFrom.Text = entry(1)
                     form.tlStrpBttnRetrieve.PerformClick()
                 End Sub)
            Assert.Contains(entry(2), F.StatusMessage(form))
        Next
        F.Ui(Sub()
                 form.qtxtFormatID.Text = "0019"
                 form.qtxtCopyFrom.Text = "0003"
                 ' District 12 is chosen by the item text beginning "12 ", so the copy is read
                 ' from that district's formats.
                 form.qcmbDistrict.SelectedItem = form.qcmbDistrict.Items.Cast(Of Object).First(Function(i) i.ToString.StartsWith("12 "))
                 form.tlStrpBttnRetrieve.PerformClick()
             End Sub)
        ' District 12's format 0003, which the user's district does not have.
        Assert.Equal({"LEAVE HISTORY", "EMP-NAME/HIRE-DATE"}, F.Ui(Function() {form.qtxtDescription.Text.Trim, String.Join("/", form.qgrdFields.Rows.Cast(Of DataGridViewRow).Select(Function(r) Trim(CStr(r.Cells(1).Value))).Where(Function(v) v <> ""))}))
        ' A field number typed into the copy is looked up.
        Assert.Equal("PAY-RATE", F.Ui(Function()
                                          ' The first row with nothing in column 0 is the blank
                                          ' row at the end. Moving the current cell off column 0
                                          ' after typing raises the grid's leave and validation
                                          ' events for that cell, before column 1 is read back.
                                          Dim row As DataGridViewRow = form.qgrdFields.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value Is Nothing)
                                          form.qgrdFields.CurrentCell = row.Cells(0)
                                          row.Cells(0).Value = "3"
                                          form.qgrdFields.CurrentCell = row.Cells(2)
                                          Return Trim(CStr(row.Cells(1).Value))
                                      End Function))
        F.Ui(Sub() form.Close())
    End Sub

    ''' <summary>Presses the form's Report button; gives the report window it opens.</summary>
    Private Function PatReport(ByVal button As ToolStripItem) As frmReport
        ' Report windows already open are closed first, so OpenWindow returns the window this
        ' click opens, not one left over.
        F.Ui(Sub() Application.OpenForms.OfType(Of frmReport).ToList.ForEach(Sub(w) w.Close()))
        Return F.OpenWindow(Of frmReport)(Sub() button.PerformClick())
    End Function

    <Fact>
    Public Sub PatFormsOpenTheirReportPanels()
        Dim pat010 As frmPAT010 = Start(Of frmPAT010)("pat010")
        Dim report As frmReport = PatReport(pat010.tlsbReport)
        ' selTree is read through the frmReport type, not the instance. Each PAT form must set its
        ' own panel key and show that panel.
        Assert.Equal({"pat100", "True"}, F.Ui(Function() {frmReport.selTree, (report.PAT100 IsNot Nothing AndAlso report.PAT100.Visible).ToString}))
        F.Ui(Sub() pat010.Close())
        Dim pat030 As frmPAT030 = Start(Of frmPAT030)("pat030")
        report = PatReport(pat030.tlsbReport)
        Assert.Equal({"pat300", "True"}, F.Ui(Function() {frmReport.selTree, (report.PAT300 IsNot Nothing AndAlso report.PAT300.Visible).ToString}))
        F.Ui(Sub() pat030.Close())
        Dim pat040 As frmPAT040 = Start(Of frmPAT040)("pat040")
        report = PatReport(pat040.tlsbReport)
        Assert.Equal({"pat400", "True"}, F.Ui(Function() {frmReport.selTree, (report.PAT400 IsNot Nothing AndAlso report.PAT400.Visible).ToString}))
        F.Ui(Sub()
                 ' The PAT010 and PAT030 report windows were closed by the next PatReport call, so
                 ' only the last one is closed here.
                 report.Close()
                 pat040.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Pat010WritesTheShownGridOut()
        Dim form As frmPAT010 = Start(Of frmPAT010)("pat010")
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "qgrdOtherAssignments.txt")
        ' The file is deleted first so a copy from an earlier run cannot satisfy the read.
        ' File.Delete does not throw when the file is missing.
        IO.File.Delete(file)
        F.Ui(Sub() form.tsbGridoutput.PerformClick())
        Dim lines As String() = IO.File.ReadAllLines(file)
        Dim codes As String() = Rows("PERPAY.M_ASSIGN_MASTER", "PatAmDist", "005").Select(Function(r) r("PatAmCode").Trim).ToArray
        ' The first line is skipped as the header. The first tab-separated field of each remaining
        ' line must match district 005's assignment codes, in any order.
        Assert.Equal(codes.OrderBy(Function(c) c), lines.Skip(1).Select(Function(l) l.Split(ControlChars.Tab)(0).Trim).OrderBy(Function(c) c))
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pat030AndPat040SaveAndCloseWithoutAsking()
        Dim pat030 As frmPAT030 = Start(Of frmPAT030)("pat030")
        Dim before As String() = Requirements("P", "ENGPRE")
        F.Ui(Sub()
                 pat030.qtxtPresetCode.Text = "ENGPRE"
                 pat030.tsbGetPreset.PerformClick()
                 ' tsbDelete removes the current row, so row 0 is made current first.
                 pat030.qgrdPresets.CurrentCell = pat030.qgrdPresets.Rows(0).Cells("Code")
                 pat030.tsbDelete.PerformClick()
             End Sub)
        UiNoPrompt(Sub() pat030.tsbSaveClose.PerformClick())
        ' Save & Close must have stored exactly one requirement fewer.
        Assert.Equal(before.Length - 1, Requirements("P", "ENGPRE").Length)
        ' A form that is no longer visible shows that Save & Close also closed it.
        Assert.False(F.Ui(Function() pat030.Visible))
        Dim pat040 As frmPAT040 = Start(Of frmPAT040)("pat040")
        before = Requirements("X", "000101  P")
        F.Ui(Sub()
                 pat040.qcmbType.SelectedItem = "Position Number"
                 ' The position is chosen by the first code item beginning "000101".
                 pat040.qcmbCode.SelectedItem = pat040.qcmbCode.Items.Cast(Of String).First(Function(i) i.StartsWith("000101"))
                 pat040.tsbGetPreset.PerformClick()
                 pat040.qgrdCrossRef.CurrentCell = pat040.qgrdCrossRef.Rows(0).Cells("Code")
                 pat040.tsbDeleteRow.PerformClick()
             End Sub)
        UiNoPrompt(Sub() pat040.tsbSaveClose.PerformClick())
        Assert.Equal(before.Length - 1, Requirements("X", "000101  P").Length)
        Assert.False(F.Ui(Function() pat040.Visible))
    End Sub

    ''' <summary>The lines a list box shows.</summary>
    Private Shared Function CrdispList(ByVal list As ListBox) As String()
        ' Each item goes through CStr and is trimmed, so padding in the list does not affect
        ' comparisons.
        Return list.Items.Cast(Of Object).Select(Function(i) CStr(i).Trim).ToArray
    End Function

    ''' <summary>A grid's rows, their shown cells trimmed and joined by "/".</summary>
    Private Shared Function CrdispGrid(ByVal grid As DataGridView, ByVal ParamArray columns() As Integer) As String()
        ' columns(0) is the key column. Rows with a blank key are skipped, as is the new row.
        ' FormattedValue gives the text as shown. For example, CrdispGrid(grid, 2, 3) turns a row
        ' showing 0101 and ENGLISH into "0101/ENGLISH".
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso CStr(r.Cells(columns(0)).FormattedValue).Trim <> "").Select(Function(r) String.Join("/", columns.Select(Function(c) CStr(r.Cells(c).FormattedValue).Trim))).ToArray
    End Function

    <Fact>
    Public Sub CrdispShowsTheChosenCredentialsDetailsForAStaffId()
        Dim form As frmCRISP = Start(Of frmCRISP)("crdisp")
        F.Ui(Sub()
                 form.qtxtSSN.Text = "1000001001"
                 ' The search runs on the staff ID typed into qtxtSSN.
                 form.tsbSearch.PerformClick()
             End Sub)
        Assert.Equal("GARCIA", F.Ui(Function() form.txtLastName.Text.Trim))
        ' The first credential (CL02) is chosen after the search.
        Assert.Equal({"0101/ENGLISH", "0301/SCIENCE"}, F.Ui(Function() CrdispGrid(form.grdSubject, 2, 3)))
        Assert.Equal({"01/SELF-CONTAINED CLASSROOMS", "02/ENGLISH LEARNER INSTRUCTION"}, F.Ui(Function() CrdispGrid(form.grdAuthorization, 0, 1)))
        Assert.Equal({"08/15/2005 RENEWAL PAPERWORK RECEIVED", "08/15/2021 RENEWED ONLINE"}, F.Ui(Function() CrdispList(form.lstComments)))
        Assert.Equal({"Subjects", "0101   ENGLISH", "0301   SCIENCE", "Authorization Codes", "01     AUTHORIZES TEACHING IN SELF-CONTAINED CLASSROOMS",
                      "02     AUTHORIZES ENGLISH LEARNER INSTRUCTION", "Renewal Codes", "01     RENEW EVERY FIVE YEARS"}, F.Ui(Function() CrdispList(form.lstExpDesc)))
        Dim districts As String() = F.Ui(Function() CrdispList(form.lstDistricts))
        ' Three lines are expected, and the next two checks read the second and third.
        Assert.Equal(3, districts.Length)
        ' " +" allows any run of spaces between columns, so the check does not depend on column
        ' widths.
        Assert.Matches("^005 GARCIA, MARIA L +08/15/2005 +01-PERM +06/30/2024$", districts(1))
        Assert.Matches("^012 GARCIA, MARIA L +08/16/2001 +03-SUB +06/30/2005 +06/30/2005 +01-RESIGN$", districts(2))
        ' Choosing the second credential (PR01) shows its own.
        F.Ui(Sub() form.qgrdCredentials.CurrentCell = form.qgrdCredentials.Rows(1).Cells(0))
        Assert.Empty(F.Ui(Function() CrdispGrid(form.grdSubject, 2, 3)))
        Assert.Empty(F.Ui(Function() CrdispList(form.lstComments)))
        Assert.Equal({"03/DEPARTMENTALIZED CLASSES"}, F.Ui(Function() CrdispGrid(form.grdAuthorization, 0, 1)))
        Assert.Equal({"Authorization Codes", "03     AUTHORIZES DEPARTMENTALIZED CLASSES", "Renewal Codes", "02     NOT RENEWABLE"}, F.Ui(Function() CrdispList(form.lstExpDesc)))
        F.Ui(Sub() form.Close())
    End Sub

End Class
