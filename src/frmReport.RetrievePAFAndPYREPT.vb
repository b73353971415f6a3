' Fills the option controls of the PAF300, PAF305, PAF100 and PYREPT report screens from saved
' preset values held by Preset. The three Retrieve methods each load their report's tag set
' (PresetSystem with "00" and "0001") and return early if that load fails. GetFieldsPAF300 loads
' nothing itself, so it shows whatever tag set Preset last loaded. Each value is read by tag name
' and written to one control property. Date, check box and combo index assignments sit in Try
' blocks that swallow errors; text assignments outside them let errors reach the caller.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form
#Region "Form Specific Declarations"
#End Region
#Region "Form Specific Subs"
    ''' <summary>
    ''' Reads PAF300 values without calling GetBulkTags. The PAF300 tag set must already be loaded
    ''' into Preset before this runs, or these controls get another report's values.
    ''' </summary>
    Private Sub GetFieldsPAF300()
        With PAF300
            ' Kept in its own Try so that a bad or missing RunType value cannot stop the date and
            ' check box fields from loading.
            Try
                .qcmbRunType.SelectedIndex = Preset.BulkTagsValue("RunType")
            Catch ex As Exception
            End Try
            ' These five assignments share one Try. If any of them fails, the ones after it are
            ' skipped without notice. For example, a bad DateFrom leaves DateTo, DateEff, UpdtPos
            ' and Report at their current values.
            Try
                .qdateFrom.Value = Preset.BulkTagsValue("DateFrom")
                .qdateTo.Value = Preset.BulkTagsValue("DateTo")
                .qdateEffectiveDate.Value = Preset.BulkTagsValue("DateEff")
                .qcbUpdatePositionRecords.Checked = Preset.BulkTagsValue("UpdtPos")
                .qcbReport.Checked = Preset.BulkTagsValue("Report")
            Catch ex As Exception
            End Try

            ' These lines are outside any Try, so a failure reading a schedule tag leaves the
            ' method with the rest of the form unfilled.
            .qtxtSalSched1.Text = Preset.BulkTagsValue("SalSch1")
            .qtxtSalSched2.Text = Preset.BulkTagsValue("SalSch2")
            .qtxtSalSched3.Text = Preset.BulkTagsValue("SalSch3")
            .qtxtSalSched4.Text = Preset.BulkTagsValue("SalSch4")
            .qtxtSalSched5.Text = Preset.BulkTagsValue("SalSch5")
            .qtxtSalSched6.Text = Preset.BulkTagsValue("SalSch6")
            .qtxtSalSched7.Text = Preset.BulkTagsValue("SalSch7")
            .qtxtSalSched8.Text = Preset.BulkTagsValue("SalSch8")
            .qtxtSalSched9.Text = Preset.BulkTagsValue("SalSch9")
            .qtxtSalSched10.Text = Preset.BulkTagsValue("SalSch10")


            'Job Code
            Dim JobCodeField(10) As String
            ' The array is declared with upper bound 10, so it has 11 slots. The loops fill only
            ' indexes 0 to 9, which leaves the last slot Nothing in both SetValues calls.
            Dim i As Integer
            For i = 0 To 9
                ' Tag names are one-based while slots are zero-based: i = 0 reads "JC1" and i = 9
                ' reads "JC10".
                JobCodeField(i) = Preset.BulkTagsValue("JC" & (i + 1).ToString)
            Next
            .UcMFJobCode1.SetValues(JobCodeField)
            'BargainingUnit
            For i = 0 To 9
                ' The same array is reused. Slots 0 to 9 now hold "BU1" to "BU10" in place of the
                ' job codes.
                JobCodeField(i) = Preset.BulkTagsValue("BU" & (i + 1).ToString)
            Next
            .UcMFBargainingUnit1.SetValues(JobCodeField)
            .qtxtPaySched1.Text = Preset.BulkTagsValue("PaySch1")
            .qtxtPaySched2.Text = Preset.BulkTagsValue("PaySch2")
            .qtxtPaySched3.Text = Preset.BulkTagsValue("PaySch3")
            .qtxtPaySched4.Text = Preset.BulkTagsValue("PaySch4")
            .qtxtPaySched5.Text = Preset.BulkTagsValue("PaySch5")
            .qtxtPaySched6.Text = Preset.BulkTagsValue("PaySch6")
            .qtxtPaySched7.Text = Preset.BulkTagsValue("PaySch7")
            .qtxtPaySched8.Text = Preset.BulkTagsValue("PaySch8")
            .qtxtPaySched9.Text = Preset.BulkTagsValue("PaySch9")
            .qtxtPaySched10.Text = Preset.BulkTagsValue("PaySch10")
        End With
    End Sub
    ''' <summary>
    ''' Works like the PAF300 load, but fetches its own tag set first and fills bargaining unit and
    ''' job code text boxes one by one instead of through multi-field controls.
    ''' </summary>
    Private Sub RetrievePAF305()
        With PAF305
            ' If the preset cannot be loaded, the method returns before touching any control, so
            ' the form keeps its current entries.
            If Not Preset.GetBulkTags(PresetSystem, "PAF305", "00", "0001") Then 'enter here iif only want to populate certain fields.
                Exit Sub
            End If
            ' Guarded apart from the dates so a run type that fails to convert does not block
            ' them.
            Try
                .qcmbRunType.SelectedIndex = Preset.BulkTagsValue("RunType")
            Catch ex As Exception
            End Try
            ' One Try covers all five fields; the first failure skips the rest of them.
            Try
                .qdateFrom.Value = Preset.BulkTagsValue("DateFrom")
                .qdateTo.Value = Preset.BulkTagsValue("DateTo")
                .qdateEffectiveDate.Value = Preset.BulkTagsValue("DateEff")
                .qcbUpdatePositionRecords.Checked = Preset.BulkTagsValue("UpdtPos")
                .qcbReport.Checked = Preset.BulkTagsValue("Report")
            Catch ex As Exception
            End Try
            ' Text boxes are assigned outside any Try, so errors here reach the caller.
            .qtxtSalSched1.Text = Preset.BulkTagsValue("SalSch1")
            .qtxtSalSched2.Text = Preset.BulkTagsValue("SalSch2")
            .qtxtSalSched3.Text = Preset.BulkTagsValue("SalSch3")
            .qtxtSalSched4.Text = Preset.BulkTagsValue("SalSch4")
            .qtxtSalSched5.Text = Preset.BulkTagsValue("SalSch5")
            .qtxtSalSched6.Text = Preset.BulkTagsValue("SalSch6")
            .qtxtSalSched7.Text = Preset.BulkTagsValue("SalSch7")
            .qtxtSalSched8.Text = Preset.BulkTagsValue("SalSch8")
            .qtxtSalSched9.Text = Preset.BulkTagsValue("SalSch9")
            .qtxtSalSched10.Text = Preset.BulkTagsValue("SalSch10")
            .qtxtBU1.Text = Preset.BulkTagsValue("BU1")
            .qtxtBU2.Text = Preset.BulkTagsValue("BU2")
            .qtxtBU3.Text = Preset.BulkTagsValue("BU3")
            .qtxtBU4.Text = Preset.BulkTagsValue("BU4")
            .qtxtBU5.Text = Preset.BulkTagsValue("BU5")
            .qtxtBU6.Text = Preset.BulkTagsValue("BU6")
            .qtxtBU7.Text = Preset.BulkTagsValue("BU7")
            .qtxtBU8.Text = Preset.BulkTagsValue("BU8")
            .qtxtBU9.Text = Preset.BulkTagsValue("BU9")
            .qtxtBU10.Text = Preset.BulkTagsValue("BU10")
            .qtxtJobCode1.Text = Preset.BulkTagsValue("JC1")
            .qtxtJobCode2.Text = Preset.BulkTagsValue("JC2")
            .qtxtJobCode3.Text = Preset.BulkTagsValue("JC3")
            .qtxtJobCode4.Text = Preset.BulkTagsValue("JC4")
            .qtxtJobCode5.Text = Preset.BulkTagsValue("JC5")
            .qtxtJobCode6.Text = Preset.BulkTagsValue("JC6")
            .qtxtJobCode7.Text = Preset.BulkTagsValue("JC7")
            .qtxtJobCode8.Text = Preset.BulkTagsValue("JC8")
            .qtxtJobCode9.Text = Preset.BulkTagsValue("JC9")
            .qtxtJobCode10.Text = Preset.BulkTagsValue("JC10")
            .qtxtPaySched1.Text = Preset.BulkTagsValue("PaySch1")
            .qtxtPaySched2.Text = Preset.BulkTagsValue("PaySch2")
            .qtxtPaySched3.Text = Preset.BulkTagsValue("PaySch3")
            .qtxtPaySched4.Text = Preset.BulkTagsValue("PaySch4")
            .qtxtPaySched5.Text = Preset.BulkTagsValue("PaySch5")
            .qtxtPaySched6.Text = Preset.BulkTagsValue("PaySch6")
            .qtxtPaySched7.Text = Preset.BulkTagsValue("PaySch7")
            .qtxtPaySched8.Text = Preset.BulkTagsValue("PaySch8")
            .qtxtPaySched9.Text = Preset.BulkTagsValue("PaySch9")
            .qtxtPaySched10.Text = Preset.BulkTagsValue("PaySch10")
        End With
    End Sub
    Private Sub RetrievePAF100()
        With PAF100
            ' Same early return as the other loaders: if the PAF100 preset is missing, the form is
            ' left as it is.
            If Not Preset.GetBulkTags(PresetSystem, "PAF100", "00", "0001") Then 'enter here iif only want to populate certain fields.
                Exit Sub
            End If
            Try
                .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom")
                .qdateDateTo.Value = Preset.BulkTagsValue("DateTo")
            Catch ex As Exception
            End Try

            ' The SSN and PAF text assignments run unguarded between the two Try blocks.
            .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
            .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
            .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
            .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
            .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
            .mskSSN6.Text = Preset.BulkTagsValue("SSN6")
            .mskSSN7.Text = Preset.BulkTagsValue("SSN7")
            .mskSSN8.Text = Preset.BulkTagsValue("SSN8")
            .mskSSN9.Text = Preset.BulkTagsValue("SSN9")
            .mskSSN10.Text = Preset.BulkTagsValue("SSN10")
            .qtxtPAF1.Text = Preset.BulkTagsValue("PAF1")
            .qtxtPAF2.Text = Preset.BulkTagsValue("PAF2")
            .qtxtPAF3.Text = Preset.BulkTagsValue("PAF3")
            .qtxtPAF4.Text = Preset.BulkTagsValue("PAF4")
            .qtxtPAF5.Text = Preset.BulkTagsValue("PAF5")
            ' The print flag, sort and mask combos share one Try. A failing "Print" index skips
            ' all six sorts and all six masks.
            Try
                .qcmbIgnorePrintFlag.SelectedIndex = Preset.BulkTagsValue("Print")
                .qcmbSort1.SelectedIndex = Preset.BulkTagsValue("Sort1")
                .qcmbSort2.SelectedIndex = Preset.BulkTagsValue("Sort2")
                .qcmbSort3.SelectedIndex = Preset.BulkTagsValue("Sort3")
                .qcmbSort4.SelectedIndex = Preset.BulkTagsValue("Sort4")
                .qcmbSort5.SelectedIndex = Preset.BulkTagsValue("Sort5")
                .qcmbSort6.SelectedIndex = Preset.BulkTagsValue("Sort6")
                .qcmbSsnMask1.SelectedIndex = Preset.BulkTagsValue("SSNMSK1")
                .qcmbSsnMask2.SelectedIndex = Preset.BulkTagsValue("SSNMSK2")
                .qcmbSsnMask3.SelectedIndex = Preset.BulkTagsValue("SSNMSK3")
                .qcmbSsnMask4.SelectedIndex = Preset.BulkTagsValue("SSNMSK4")
                .qcmbSsnMask5.SelectedIndex = Preset.BulkTagsValue("SSNMSK5")
                .qcmbSsnMask6.SelectedIndex = Preset.BulkTagsValue("SSNMSK6")
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Loads the PYREPT tag set and fills the title, sort, total, date, SSN, account range, account
    ''' grid, length and format controls, in that order.
    ''' </summary>
    Private Sub RetrievePYREPT()
        With PYREPT
            If Not Preset.GetBulkTags(PresetSystem, "PYREPT", "00", "0001") Then 'enter here iif only want to populate certain fields.
                Exit Sub
            End If
            'report title
            .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
            'Sort fields
            .qtxtSort1.Text = Preset.BulkTagsValue("Sort1")
            .qtxtSort2.Text = Preset.BulkTagsValue("Sort2")
            .qtxtSort3.Text = Preset.BulkTagsValue("Sort3")
            .qtxtSort4.Text = Preset.BulkTagsValue("Sort4")
            .qtxtSort5.Text = Preset.BulkTagsValue("Sort5")
            .qtxtSort6.Text = Preset.BulkTagsValue("Sort6")
            .qtxtSort7.Text = Preset.BulkTagsValue("Sort7")
            .qtxtSort8.Text = Preset.BulkTagsValue("Sort8")
            .qtxtSort9.Text = Preset.BulkTagsValue("Sort9")
            .qtxtSort10.Text = Preset.BulkTagsValue("Sort10")
            .qtxtSort11.Text = Preset.BulkTagsValue("Sort11")
            .qtxtSort12.Text = Preset.BulkTagsValue("Sort12")
            .qtxtSort13.Text = Preset.BulkTagsValue("Sort13")
            .qtxtSort14.Text = Preset.BulkTagsValue("Sort14")
            .qtxtSort15.Text = Preset.BulkTagsValue("Sort15")
            .qtxtSort16.Text = Preset.BulkTagsValue("Sort16")
            'Totals
            .qcmbTotals.SelectedValue = Preset.BulkTagsValue("Totals")
            'date fields
            Try
                .qdateStart.Value = Preset.BulkTagsValue("DateFrom")
                .qdateEnd.Value = Preset.BulkTagsValue("DateTo")
            Catch ex As Exception
            End Try
            'ssn
            .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
            .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
            .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
            .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
            .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
            ' Each array has 13 slots (0 to 12). The loop fills slots 0 to 11 from tags numbered 1
            ' to 12, so the last slot stays Nothing.
            Dim Field(12) As String
            Dim From(12) As String
            Dim To_Renamed(12) As String
            Dim i As Integer
            For i = 1 To 12
                Field(i - 1) = Preset.BulkTagsValue("Field" & i.ToString)
                From(i - 1) = Preset.BulkTagsValue("From" & i.ToString)
                To_Renamed(i - 1) = Preset.BulkTagsValue("To" & i.ToString)
            Next
            ' Field names, from values and to values are handed over before SetFieldLengths is
            ' called.
            .UcMFAccountFields1.SetValues(Field)
            .UcMFAccountFields1.SetFromValues(From)
            .UcMFAccountFields1.SetToValues(To_Renamed)
            .UcMFAccountFields1.SetFieldLengths()
            ' The grid tags are zero-based ("Acct0" to "Acct9"), unlike the other numbered tags.
            ' Rows 0 to 9 of column 1 must exist, since this loop has no Try around it.
            For i = 0 To 9
                .grdMain.Item(1, i).Value = Preset.BulkTagsValue("Acct" & CStr(i))
            Next
            'External Field Length
            .qtxtExtRefLength.Text = Preset.BulkTagsValue("ExtRef")
            ' A value that cannot be selected is ignored here; the next block then supplies the
            ' default.
            Try
                .qcmbOptionalFormat.SelectedValue = Preset.BulkTagsValue("OptForm")
            Catch ex As Exception
            End Try
            Try
                ' If no format ended up selected, either because the tag was empty or unmatched or
                ' because the assignment failed, "1" is selected as the default.
                If .qcmbOptionalFormat.SelectedValue Is Nothing Then
                    .qcmbOptionalFormat.SelectedValue = "1"
                End If
            Catch ex As Exception
            End Try
        End With
    End Sub
#End Region

End Class
