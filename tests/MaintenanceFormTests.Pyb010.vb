Partial Public Class MaintenanceFormTests

    ''' <summary>The grid's rows as the columns' values (a batch combo's "0001 - DESCRIPTION" as its number), sorted.</summary>
    Private Shared Function Shown(ByVal grid As DataGridView, ByVal ParamArray columns() As String) As String()
        ' Each row other than the grid's new-row placeholder becomes its named cells joined by
        ' single spaces. Each cell is cut at its first " - " and trimmed, so a combo showing "0001
        ' - DESCRIPTION" gives "0001" and a plain "0001" stays "0001". A cell holding Nothing
        ' becomes "". The strings are sorted so they can be compared with BatchSites regardless of
        ' grid order.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(" ", columns.Select(Function(c) Split(CStr(r.Cells(c).Value), " - ")(0).Trim))).OrderBy(Function(s) s).ToArray
    End Function

    ''' <summary>The stored batch sites of district 05 (of one site, or all for "") as batch and site.</summary>
    Private Shared Function BatchSites(ByVal site As String) As String()
        ' District is matched exactly against "05". An empty site turns off the site filter. The
        ' "PbsNo PbsSite" strings use the same layout and sort as Shown, so the two arrays can be
        ' compared directly with Assert.Equal.
        Return StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Where(Function(r) r("PbsRefDist") = "05" AndAlso (site = "" OrElse r("PbsSite") = site)).Select(Function(r) r("PbsNo") & " " & r("PbsSite")).OrderBy(Function(s) s).ToArray
    End Function

    <Fact>
    Public Sub Pyb010ProfilesShowTheUsersSitesAllSitesAndTheBatches()
        ' The form opens on profile 1, which must show only site 0001's batch sites. Profile 2
        ' shows the whole district's batch sites, and profile 3 shows the batch master rows. Going
        ' back to profile 1 shows that switching away and back reloads the narrower list.
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        Assert.Equal(BatchSites("0001"), F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite")))
        F.Ui(Sub() form.mnuProfile2.PerformClick())
        Assert.Equal(BatchSites(""), F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite")))
        F.Ui(Sub() form.mnuProfile3.PerformClick())
        ' Profile 3 lists M_PAY_BATCH rows, not site rows, so the expected list pairs each
        ' district-05 batch number with its trimmed description; Shown trims the grid side to
        ' match.
        Assert.Equal(StandIn.BackEnd.Table("PERPAY.M_PAY_BATCH").Where(Function(r) r("PbcRefDist") = "05").Select(Function(r) r("PbcNo") & " " & r("PbcDesc").Trim).OrderBy(Function(s) s),
                     F.Ui(Function() Shown(form.qgrdBatches, "PbcNo", "PbcDesc")))
        F.Ui(Sub() form.mnuProfile1.PerformClick())
        Assert.Equal(BatchSites("0001"), F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite")))
        ' Options > Print Screen (F11) prints the form, as the toolbar button does.
        Dim pictures As Integer = IO.Directory.GetFiles(F.Runtime, "frmPYB010-*.png").Length
        ' The picture count is read before the click, so files from earlier runs don't matter;
        ' exactly one new frmPYB010-*.png must appear.
        F.Ui(Sub() form.tsmPrintScreen.PerformClick())
        Assert.Equal(pictures + 1, IO.Directory.GetFiles(F.Runtime, "frmPYB010-*.png").Length)
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010SavesAChangedBatch()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 form.mnuProfile3.PerformClick()
                 ' Single fails the test if batch 0002 is missing or shown twice.
                 Dim row As DataGridViewRow = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("PbcNo").Value) = "0002")
                 ' The current cell is put on the row before its values are set, as a user's click
                 ' would do first.
                 form.qgrdBatches.CurrentCell = row.Cells("PbcDesc")
                 row.Cells("PbcDesc").Value = "T17 CHANGED BATCH"
                 row.Cells("PbcPayrollEnd").Value = "04"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' Both the trimmed description and the unpadded payroll end are read back from the batch
        ' table.
        Assert.Equal({"T17 CHANGED BATCH", "04"}, {Batch("0002")("PbcDesc").Trim, Batch("0002")("PbcPayrollEnd")})
        ' After the save, the grid must show the new description too, not just the table.
        Assert.Contains("0002 T17 CHANGED BATCH", F.Ui(Function() Shown(form.qgrdBatches, "PbcNo", "PbcDesc")))
        ' A refused add after that success is not taken for one: the unsaved row stays.
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 Dim row As DataGridViewRow = LastRow(form.qgrdBatches)
                 form.qgrdBatches.CurrentCell = row.Cells("PbcDesc")
                 ' Batch 0001 already exists (Pyb010ReopensAClosedBatch reads it), so this add
                 ' with that number is refused.
                 row.Cells("PbcNo").Value = "0001"
                 row.Cells("PbcDesc").Value = "T17 TAKEN NUMBER"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        Assert.Contains("0001 T17 TAKEN NUMBER", F.Ui(Function() Shown(form.qgrdBatches, "PbcNo", "PbcDesc")))
        ' Yes to saving before closing saves the change, then closes.
        F.Ui(Sub()
                 ' The refused row is removed first, so the only pending change at close is 0002's
                 ' description. If the row stayed, the save on close would be refused again and
                 ' the form would stay open, as Pyb010AddsTheUsersSiteToABatch shows.
                 form.qgrdBatches.RemoveRow(LastRow(form.qgrdBatches).Index)
                 Dim row As DataGridViewRow = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("PbcNo").Value) = "0002")
                 form.qgrdBatches.CurrentCell = row.Cells("PbcDesc")
                 row.Cells("PbcDesc").Value = "T17 SAVED ON CLOSE"
             End Sub)
        ' The Yes answers the unsaved-changes question. The table then holds the new description,
        ' and the form must be disposed, not merely hidden.
        F.UiAnswers(Sub() form.tlStrpBttnClose.PerformClick(), DialogResult.Yes)
        Assert.Equal("T17 SAVED ON CLOSE", Batch("0002")("PbcDesc").Trim)
        Assert.True(F.Ui(Function() form.IsDisposed))
    End Sub

    <Fact>
    Public Sub Pyb010ReleasesABatchAndASite()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub()
                 form.mnuProfile3.PerformClick()
                 form.qgrdBatches.CurrentCell = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("PbcNo").Value) = "0002").Cells("PbcDesc")
                 ' Release acts on the batch under the current cell, here 0002 in profile 3.
                 form.mnuActionRelease.PerformClick()
             End Sub)
        Assert.Contains("0002 Released", F.Ui(Function() Shown(form.qgrdBatches, "PbcNo", "PbcStatus")))
        F.Ui(Sub()
                 form.mnuProfile1.PerformClick()
                 ' StartsWith matches the batch cell whether it shows "0001" or "0001 -
                 ' DESCRIPTION". First picks the row for site 0001 on that batch.
                 form.qgrdBatches.CurrentCell = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("PbsNo").Value).StartsWith("0001") AndAlso CStr(r.Cells("PbsSite").Value) = "0001").Cells("PbsNo")
                 form.mnuActionRelease.PerformClick()
             End Sub)
        Assert.Contains("0001 0001 Released", F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite", "PbsStatus")))
        Dim site = StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Single(Function(r) r("PbsRefDist") = "05" AndAlso r("PbsNo") = "0001" AndAlso r("PbsSite") = "0001")
        ' Both the batch row and the batch-site row must be stored with the one-letter status R.
        Assert.Equal({"R", "R"}, {Batch("0002")("PbcStatus"), site("PbsStatus")})
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010AddsTheUsersSiteToABatch()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        ' This is a precondition: site 0001 must not yet be on batch 0002, or the add below would
        ' not be new.
        Assert.DoesNotContain("0002 0001", BatchSites("0001"))
        ' Two new rows in one save: the first one's success does not drop the second before it is sent.
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 form.tlStrpBttnAdd.PerformClick()
                 For Each batch As String In {"0002", "0001"}
                     ' Each pass takes the first row whose batch cell is still empty, so the first
                     ' pass fills one new row with 0002 and the second pass fills the other with
                     ' 0001. The site cell is never typed; the assertions below expect site 0001,
                     ' so the added rows carry that site.
                     Dim row As DataGridViewRow = form.qgrdBatches.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("PbsNo").Value) = "")
                     form.qgrdBatches.CurrentCell = row.Cells("PbsSite")
                     row.Cells("PbsNo").Value = batch
                 Next
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' The new pair is stored with status O; Single also fails the test if the save wrote it
        ' twice.
        Assert.Equal("O", StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Single(Function(r) r("PbsRefDist") = "05" AndAlso r("PbsNo") = "0002" AndAlso r("PbsSite") = "0001")("PbsStatus"))
        ' The grid shows the stored O as "Open".
        Assert.Contains("0002 0001 Open", F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite", "PbsStatus")))
        ' The site is on batch 0001 already, so that add is refused and its row stays unsaved.
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 Dim row As DataGridViewRow = LastRow(form.qgrdBatches)
                 form.qgrdBatches.CurrentCell = row.Cells("PbsNo")
                 row.Cells("PbsNo").Value = "0001"
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' A row whose save was refused keeps the status "New" in the grid.
        Assert.Contains("0001 0001 New", F.Ui(Function() Shown(form.qgrdBatches, "PbsNo", "PbsSite", "PbsStatus")))
        ' Yes to saving before closing: the save is refused again, so the form stays open.
        F.UiAnswers(Sub() form.tlStrpBttnClose.PerformClick(), DialogResult.Yes)
        ' The save on close was refused, so the form must not have been disposed.
        Assert.False(F.Ui(Function() form.IsDisposed))
        F.Ui(Sub()
                 ' The unsaved row is removed before Close so the form closes without asking
                 ' again.
                 form.qgrdBatches.RemoveRow(LastRow(form.qgrdBatches).Index)
                 form.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Pyb010RefusesASiteWithoutBatch()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        Dim before As Integer = StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Count
        F.Ui(Sub()
                 form.tlStrpBttnAdd.PerformClick()
                 ' Only the current cell is set; the batch number is left empty on purpose.
                 form.qgrdBatches.CurrentCell = LastRow(form.qgrdBatches).Cells("PbsNo")
                 form.tlStrpBttnSave.PerformClick()
             End Sub)
        ' The refusal is reported in the form's status message, not in a dialog.
        Assert.Contains("Batch Number is required.", F.StatusMessage(form))
        Assert.Equal(before, StandIn.BackEnd.Table("PERPAY.D_PAY_BATCH_SITE").Count)
        F.Ui(Sub()
                 ' The refused row is dropped so Close has no unsaved row to ask about.
                 form.qgrdBatches.RemoveRow(LastRow(form.qgrdBatches).Index)
                 form.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Pyb010CopiesABatchUnderANewNumber()
        ' The expected number is computed before the form opens, from the highest district-05
        ' batch number plus one.
        Dim number As String = NextBatchNumber()
        Dim source As Dictionary(Of String, String) = Batch("0001")
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        F.Ui(Sub() form.mnuProfile3.PerformClick())
        ' The Copy button opens the frmPYB010Copy window; the test then works that window
        ' directly.
        Dim copy As frmPYB010Copy = F.OpenWindow(Of frmPYB010Copy)(Sub() form.tlStrpBttnCopy.PerformClick())
        ' Typing "2" is refused as "Batch 0002 already exists.", so the new number is padded to
        ' four digits before it is checked.
        Assert.Equal("Batch 0002 already exists.", F.UiMessage(Sub()
                                                                    copy.cmbBatch.SelectedValue = "0001"
                                                                    copy.txtNewBatch.Text = "2"
                                                                    copy.btnCopy.PerformClick()
                                                                End Sub))
        F.Ui(Sub()
                 copy.txtNewBatch.Text = number
                 copy.txtDesc.Text = "T17 COPIED BATCH"
                 copy.btnCopy.PerformClick()
             End Sub)
        ' The Save click on the main form comes after the copy, and only then is the table read.
        F.Ui(Sub() form.tlStrpBttnSave.PerformClick())
        Dim saved As Dictionary(Of String, String) = Batch(number)
        ' The copy takes the new description and status O, and keeps source 0001's pay schedule
        ' and payroll begin and end.
        Assert.Equal({"T17 COPIED BATCH", source("PbcPaySched"), source("PbcPayrollBeg"), source("PbcPayrollEnd"), "O"},
                     {saved("PbcDesc").Trim, saved("PbcPaySched"), saved("PbcPayrollBeg"), saved("PbcPayrollEnd"), saved("PbcStatus")})
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub Pyb010ReportButtonOpensTheBatchReport()
        Dim form As frmPYB010 = Start(Of frmPYB010)("pyb010")
        ' Report windows left open are closed first, so the frmReport found afterwards is the one
        ' this click opens.
        F.Ui(Sub() Application.OpenForms.OfType(Of frmReport).ToList.ForEach(Sub(w) w.Close()))
        Dim report As frmReport = F.OpenWindow(Of frmReport)(Sub() form.tlsbReport.PerformClick())
        ' selTree is read from the frmReport type, not from the instance, and must name the pyb100
        ' tree entry.
        Assert.Equal("pyb100", frmReport.selTree)
        ' The report window must show its PYB010 panel.
        Assert.True(F.Ui(Function() report.PYB010.Visible))
        F.Ui(Sub()
                 report.Close()
                 form.Close()
             End Sub)
    End Sub

End Class
