' Saves the options entered on each report's panel as a stored preset, with one Save method per
' report. Each method reads its panel's controls through a With block and turns each value into a
' string. It queues that string on Preset under a short tag name, then commits the batch with
' SaveBulkTags under the report's key. Multi-value pickers are read through GetValues(True) and
' flattened into numbered tags, and site grids into tags built from two indexes. All methods
' except SaveSEN200 and SavePER770 take the key from selTree, so selTree must name the current
' report when they run.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Save Preset "
#Region "SEN200"
    ''' <summary>
    ''' Queues each option with AddBulkTagValue and then writes them all in one SaveBulkTags call.
    ''' Every tag must be added before that call. Like the other methods, this one calls
    ''' ValidateChildren first, and it files under the fixed key "SEN200" rather than selTree.
    ''' </summary>
    Public Sub SaveSEN200()
        With SEN200
            ' ValidateChildren is called without a leading dot, so the With block does not apply
            ' to it: it is the form's own method, and it validates the form's child controls
            ' before any value is read.
            ValidateChildren()
            ' The eleven-element array declared here is replaced when GetValues' result is
            ' assigned below, so its size sets no limit on the list.
            Dim itmList(10) As String
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("EffDate", .qdateEffectiveDate.DateOnScreen.ToString, False)
            ' Stores the position of the chosen mask as a number string, not its text; XPIR10
            ' stores the item text instead.
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("InclTerm", .qchkIncludeTerm.Checked.ToString, False)
            Preset.AddBulkTagValue("TermDate", .qdateTermDate.DateOnScreen.ToString, False)
            ' SelectedValue must be set: if it is Nothing, ToString throws NullReferenceException
            ' and SaveBulkTags is never reached, so nothing is saved. The same holds for every
            ' SelectedValue.ToString call in these methods.
            Preset.AddBulkTagValue("Adjust", .qcmbAdjusted.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Page", .qchkPageBreak.Checked.ToString, False)
            Preset.AddBulkTagValue("Active", .qchkShowActive.Checked.ToString, False)
            Preset.AddBulkTagValue("Addr", .qchkPrintAddress.Checked.ToString, False)

            ' The loop reads indexes 0 to 9, so GetValues(True) must return at least ten elements,
            ' none of them Nothing, or the loop throws. Tags are zero-based: scnt = 3 gives
            ' "JCat3", so the list is saved as JCat0 to JCat9, while the job code ranges below are
            ' numbered 1 to 10.
            itmList = .UcMFJobCategory1.GetValues(True)
            For scnt As Integer = 0 To 9
                Preset.AddBulkTagValue("JCat" & scnt, itmList(scnt).ToString, False)
            Next

            ' Each of the ten ranges is saved as a pair, JCodeF n and JCodeT n with n from 1 to
            ' 10, taken straight from the text boxes.
            Preset.AddBulkTagValue("JCodeF1", .qtxtJobCodeFrom1.Text, False)
            Preset.AddBulkTagValue("JCodeT1", .qtxtJobCodeTo1.Text, False)
            Preset.AddBulkTagValue("JCodeF2", .qtxtJobCodeFrom2.Text, False)
            Preset.AddBulkTagValue("JCodeT2", .qtxtJobCodeTo2.Text, False)
            Preset.AddBulkTagValue("JCodeF3", .qtxtJobCodeFrom3.Text, False)
            Preset.AddBulkTagValue("JCodeT3", .qtxtJobCodeTo3.Text, False)
            Preset.AddBulkTagValue("JCodeF4", .qtxtJobCodeFrom4.Text, False)
            Preset.AddBulkTagValue("JCodeT4", .qtxtJobCodeTo4.Text, False)
            Preset.AddBulkTagValue("JCodeF5", .qtxtJobCodeFrom5.Text, False)
            Preset.AddBulkTagValue("JCodeT5", .qtxtJobCodeTo5.Text, False)
            Preset.AddBulkTagValue("JCodeF6", .qtxtJobCodeFrom6.Text, False)
            Preset.AddBulkTagValue("JCodeT6", .qtxtJobCodeTo6.Text, False)
            Preset.AddBulkTagValue("JCodeF7", .qtxtJobCodeFrom7.Text, False)
            Preset.AddBulkTagValue("JCodeT7", .qtxtJobCodeTo7.Text, False)
            Preset.AddBulkTagValue("JCodeF8", .qtxtJobCodeFrom8.Text, False)
            Preset.AddBulkTagValue("JCodeT8", .qtxtJobCodeTo8.Text, False)
            Preset.AddBulkTagValue("JCodeF9", .qtxtJobCodeFrom9.Text, False)
            Preset.AddBulkTagValue("JCodeT9", .qtxtJobCodeTo9.Text, False)
            Preset.AddBulkTagValue("JCodeF10", .qtxtJobCodeFrom10.Text, False)
            Preset.AddBulkTagValue("JCodeT10", .qtxtJobCodeTo10.Text, False)

            Preset.SaveBulkTags(PresetSystem, "SEN200", "00", "0001")
        End With
    End Sub

#End Region
#Region "PER770"
    Public Sub SavePER770()
        With PER770
            ValidateChildren()
            ' The same array variable is reassigned for each of the four pickers below, and each
            ' list's tags are queued before the next GetValues call replaces it.
            Dim itmList(20) As String
            Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("RepType", .qcmbReportType.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("MaskChar", .qtxtSSNMaskChar.Text, False)

            ' Bargaining units, leave groups and work locations are each read from indexes 0 to 9,
            ' giving tags BU0 to BU9, LG0 to LG9 and LOC0 to LOC9. Each of these pickers must
            ' therefore return at least ten elements.
            itmList = .UcMFBargainingUnit1.GetValues(True)
            For iMod As Integer = 0 To 9
                Preset.AddBulkTagValue("BU" & iMod, itmList(iMod).ToString, False)
            Next

            itmList = .UcMFLeaveGroup1.GetValues(True)
            For iMod As Integer = 0 To 9
                Preset.AddBulkTagValue("LG" & iMod, itmList(iMod).ToString, False)
            Next

            ' The SSN list is longer: indexes 0 to 14 give SSN0 to SSN14, so this picker must
            ' return at least fifteen elements.
            itmList = .UcMFSSN1.GetValues(True)
            For iMod As Integer = 0 To 14
                Preset.AddBulkTagValue("SSN" & iMod, itmList(iMod).ToString, False)
            Next

            itmList = .UcMFWorkLocation1.GetValues(True)
            For iMod As Integer = 0 To 9
                Preset.AddBulkTagValue("LOC" & iMod, itmList(iMod).ToString, False)
            Next

            ' The key is fixed here as well, so this preset is filed under PER770 whatever selTree
            ' holds.
            Preset.SaveBulkTags(PresetSystem, "PER770", "00", "0001")
        End With
    End Sub
#End Region
#Region "SMF100"
    Public Sub SaveSMF100()
        With SMF100
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Mode", .qcmbRunMode.SelectedValue.ToString, False)
            ' The key is selTree in upper case, so selTree = "smf100" files under "SMF100".
            ' selTree must not be Nothing, or ToUpper throws after the tags are already queued but
            ' before they are saved.
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub
#End Region
#Region "SMFBMR"
    Public Sub SaveSMFBMR()
        With SMFBMR
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub
#End Region
#Region "SMLOAD"
    Public Sub SaveSMLOAD()
        With SMLOAD
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Delete", .qcmbDeleteExisting.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("File", .qtxtBxFile.Text, False)
            Preset.AddBulkTagValue("Blank", .qcmbBlankEmp.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub
#End Region
#Region "CRD005"
    Public Sub SaveCRD005()
        With CRD005
            ValidateChildren()
            Preset.AddBulkTagValue("CTCFile", .qtxtCredFile.Text, False)
            Preset.AddBulkTagValue("SSNFile", .qtxtSSNFile.Text, False)
            Preset.AddBulkTagValue("SubFile", .qtxtSubsetFile.Text, False)
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("SSNForm", .qcmbSSNFormat.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("SSNSEID", .qcmbUseSSNSEID.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PAY9SB"
    Public Sub SavePAY9SB()
        With PAY9SB
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("DateFrom", .qdateHistoryFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateHistoryTo.DateOnScreen.ToString, False)

            ' The declared size is discarded when GetValues' result is assigned, as in the other
            ' methods.
            Dim sItem(10) As String
            ' VolDed 1 upto 5
            sItem = .UcMFVolDed1.GetValues(True)
            ' Tag names are one-based: scnt = 0 gives "VD1" and scnt = 4 gives "VD5", so GetValues
            ' must return at least five elements.
            For scnt As Integer = 0 To 4
                Preset.AddBulkTagValue("VD" & (scnt + 1).ToString, sItem(scnt).ToString, False)
            Next

            Preset.AddBulkTagValue("Term", .qchckBxTerm.Checked.ToString, False)
            ' Text.ToString returns the same string, so these tags hold the raw box text.
            Preset.AddBulkTagValue("Year", .qtxtFiscalYear.Text.ToString, False)
            Preset.AddBulkTagValue("PayType", .qtxtBxPayType1.Text.ToString, False)
            Preset.AddBulkTagValue("StatDed", .qtxtStaDed1.Text.ToString, False)
            ' Pay Schedule
            sItem = .UcMFPaySchedules1.GetValues(True)
            ' Only the first pay schedule is saved. sItem(0) is passed without ToString, so a
            ' Nothing element goes to AddBulkTagValue instead of throwing here.
            Preset.AddBulkTagValue("PaySched", sItem(0), False)

            Preset.AddBulkTagValue("Acct", .qacCreditAccount.Text.ToString, False)

            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PYB000"
    Public Sub SavePYB000()
        With PYB000
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle3.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PYB010"
    Public Sub SavePYB010()
        With PYB010
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle3.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("Select", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("From", .txtBatchFrom.Text, False)
            Preset.AddBulkTagValue("To", .txtBatchTo.Text, False)
            ' ncnt covers six values of the grid's second index and incnt sixteen values of its
            ' first. The grid must have at least that many cells in each direction. Cells whose
            ' Value is Nothing are skipped, so only filled cells get a tag.
            For ncnt As Integer = 0 To 5
                For incnt As Integer = 0 To 15
                    If .qgrdSites.Item(incnt, ncnt).Value IsNot Nothing Then
                        ' The name is "Site" followed by ncnt and then incnt: ncnt = 2 and incnt =
                        ' 11 give "Site211". Because ncnt is always a single digit, no two cells
                        ' produce the same name.
                        Preset.AddBulkTagValue("Site" & ncnt.ToString & incnt.ToString, .qgrdSites.Item(incnt, ncnt).Value.ToString, False)
                    End If
                Next
            Next
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PYB200"
    Public Sub SavePYB200()
        With PYB200
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle3.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtBxYr.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("From", .txtBatchFrom.Text, False)
            Preset.AddBulkTagValue("To", .txtBatchTo.Text, False)

            Preset.AddBulkTagValue("DateFrom", .qdateTransactionFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTransactionTo.DateOnScreen.ToString, False)

            ' The code boxes are found by name among .Controls. A missing qtxtCodeN is skipped, so
            ' no CodeN tag is queued for it. A control of another type under that name makes
            ' DirectCast throw InvalidCastException.
            Dim sFbase As String
            Dim iCode As TELTANORTextBox
            For ifld As Integer = 1 To 10
                sFbase = "qtxtCode" & ifld.ToString
                If .Controls.ContainsKey(sFbase) Then
                    iCode = DirectCast(.Controls.Item(sFbase), TELTANORTextBox)
                    Preset.AddBulkTagValue("Code" & ifld.ToString, iCode.Text, False)
                End If
            Next

            Preset.AddBulkTagValue("Option", .qcmbOption.SelectedValue.ToString, False)

            ' The grid walk and the Site tag naming here are the same as in SavePYB010, with the
            ' same skipping of empty cells.
            For ncnt As Integer = 0 To 5
                For incnt As Integer = 0 To 15
                    If .qgrdSites.Item(incnt, ncnt).Value IsNot Nothing Then
                        Preset.AddBulkTagValue("Site" & ncnt.ToString & incnt.ToString, .qgrdSites.Item(incnt, ncnt).Value.ToString, False)
                    End If
                Next
            Next
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PTA200"
    Public Sub SavePTA200()
        With PTA200
            ValidateChildren()
            Preset.AddBulkTagValue("Batch", .txtBatch.Text, False)
            Preset.AddBulkTagValue("TranType", .qcmbTransactionType.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Site", .qcmbSite.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("DateFrom", .qdateStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateEnd.DateOnScreen.ToString, False)

            Dim itmList(10) As String
            Dim iMode As Integer
            ' "PT1" followed by iMod + 1 gives PT11 to PT15 for the first pay type picker, and the
            ' loop below gives PT21 to PT25 for the second. Each picker must return at least five
            ' elements.
            itmList = .UcMFPayType1.GetValues(True)
            For iMod As Integer = 0 To 4
                Preset.AddBulkTagValue("PT1" & (iMod + 1).ToString, itmList(iMod).ToString, False)
            Next

            itmList = .UcMFPayType2.GetValues(True)
            For iMod As Integer = 0 To 4
                Preset.AddBulkTagValue("PT2" & (iMod + 1).ToString, itmList(iMod).ToString, False)
            Next
            Dim sField As String
            Dim iPay As TELTANORTextBox
            ' Unlike the code lookup in SavePYB200, nothing checks that these controls exist. All
            ' of qtxtPaySched1 to qtxtPaySched12 must be direct children of type TELTANORTextBox.
            ' Otherwise .Text on Nothing throws a NullReferenceException, or DirectCast throws an
            ' InvalidCastException.
            For iMode = 1 To 12
                ' iMode = 7 builds "qtxtPaySched7" and saves its text as "PaySch7".
                sField = "qtxtPaySched" & iMode.ToString
                iPay = DirectCast(.Controls.Item(sField), TELTANORTextBox)
                Preset.AddBulkTagValue("PaySch" & iMode.ToString, iPay.Text, False)
            Next
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PTA210"
    Public Sub SavePTA210()
        With PTA210
            ValidateChildren()
            Preset.AddBulkTagValue("Batch", .txtBatch.Text, False)
            Preset.AddBulkTagValue("TranType", .qcmbTransactionType.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Site", .qcmbSite.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PTA400"
    Public Sub SavePTA400()
        With PTA400
            ValidateChildren()
            Preset.AddBulkTagValue("Batch", .txtBatch.Text, False)
            Preset.AddBulkTagValue("Option", .qcmbOption.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PTA910"
    Public Sub SavePTA910()
        With PTA910
            ValidateChildren()
            Preset.AddBulkTagValue("From", .qtxtFrom.Text, False)
            Preset.AddBulkTagValue("To", .qtxtTo.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "XPIR10"
    Public Sub SaveXPIR10()
        With XPIR10
            ValidateChildren()
            Preset.AddBulkTagValue("InclProc", .qchkIncludeProcessed.Checked.ToString, False)
            Preset.AddBulkTagValue("CrFile", .qchkCreateFile.Checked.ToString, False)
            Preset.AddBulkTagValue("CrRpt", .qchkCreateReport.Checked.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)


            Preset.AddBulkTagValue("InclPay", .qchkIncludePayroll.Checked.ToString, False)
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            ' SelectedItem.ToString saves the item's text rather than an index, and it throws
            ' NullReferenceException if no item is selected.
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedItem.ToString, False)
            Preset.AddBulkTagValue("FromDate", .qdtpPayDateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("ToDate", .qdtpPayDateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("RptType", .qcmbReportType.SelectedValue.ToString, False)
            Dim itmList(20) As String
            ' Indexes 0 to 19 give SSN0 to SSN19, so the SSN picker here must return at least
            ' twenty elements, five more than PER770 reads.
            itmList = .UcMFSSN1.GetValues(True)
            For iMod As Integer = 0 To 19
                Preset.AddBulkTagValue("SSN" & iMod, itmList(iMod).ToString, False)
            Next
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "XPI200"
    Public Sub SaveXPI200()
        With XPI200
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
            Preset.AddBulkTagValue("PayID", .txtPayrollID.Text, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "XPI410"
    Public Sub SaveXPI410()
        With XPI410
            ValidateChildren()
            Preset.AddBulkTagValue("Title", .qtxtBxTitle.Text, False)
            Preset.AddBulkTagValue("PayID", .txtPayrollID.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Rollup", .qcmbRollup.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Detail", .qcmbDetailOption.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "BEN310"
    Public Sub SaveBEN310()
        With BEN310
            ValidateChildren()
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("PostDate", .qdtpPostDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("BenDate", .qdtpBenefitDate.DateOnScreen.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PERCECN"
    Public Sub SavePERCECN()
        With PERCECN
            ValidateChildren()
            Preset.AddBulkTagValue("FY", .qtxtFY.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbMode.SelectedValue.ToString, False)
            ' The tag is spelled SSNMSK here and in SavePAY698, not SSNMask as in SEN200, PER770
            ' and XPIR10, so these tag names differ between reports.
            Preset.AddBulkTagValue("SSNMSK", .qcmbSSNMask.SelectedIndex.ToString, False)
            Dim itmlist(10) As String
            itmlist = .UcMFPaySchedules1.GetValues(True)
            ' Pay schedules are saved one-based as PS1 to PS5, while the SSN list below is saved
            ' zero-based as SSN0 to SSN4. Both lists read five elements.
            For i As Integer = 0 To 4
                Preset.AddBulkTagValue("PS" & (i + 1).ToString, itmlist(i).ToString, False)
            Next
            itmlist = .UcMFSSN1.GetValues(True)
            For i As Integer = 0 To 4
                Preset.AddBulkTagValue("SSN" & i, itmlist(i).ToString, False)
            Next
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PPR901"
    Public Sub SavePPR901()
        With PPR901
            ValidateChildren()
            Preset.AddBulkTagValue("FY", .qtxtFY.Text, False)
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Select", .qcmbSelect.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("EffDate", .qdtpEffectiveDate.DateOnScreen.ToString, False)
            Dim itmlist(10) As String
            itmlist = .UcMFBargainingUnit1.GetValues(True)
            ' Only the first bargaining unit is saved, under the plain tag BU with no index.
            Preset.AddBulkTagValue("BU", itmlist(0).ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PAY698"
    Public Sub SavePAY698()
        With PAY698
            ValidateChildren()
            Preset.AddBulkTagValue("Mode", .qcmbMode.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("FromDate", .qdtpFromDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("ToDate", .qdtpToDate.DateOnScreen.ToString, False)
            Dim itmlist(10) As String
            itmlist = .UcMFPayName1.GetValues(True)
            ' Eight pay names and eight deductions are saved as PN1 to PN8 and VD1 to VD8, so each
            ' picker must return at least eight elements.
            For i As Integer = 0 To 7
                Preset.AddBulkTagValue("PN" & (i + 1).ToString, itmlist(i).ToString, False)
            Next
            itmlist = .UcMFVolDed1.GetValues(True)
            For i As Integer = 0 To 7
                Preset.AddBulkTagValue("VD" & (i + 1).ToString, itmlist(i).ToString, False)
            Next
            Preset.AddBulkTagValue("SSNMSK", .qcmbSSNMask.SelectedIndex.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PAF500"
    Public Sub SavePAF500()
        With PAF500
            ValidateChildren()
            Preset.AddBulkTagValue("Type", .qcmbRunType.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Cutoff", .qdateCutoff.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Board", .qdateBoard.DateOnScreen.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "PAF510"
    Public Sub SavePAF510()
        With PAF510
            ValidateChildren()
            ' Only the run type is saved here; PAF500 saves two dates alongside it.
            Preset.AddBulkTagValue("Type", .qcmbRunType.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region
#Region "SBFDTR"
    Public Sub SaveSBFDTR()
        With SBFDTR
            ValidateChildren()
            ' DateOnScreen is stored through ToString, so the saved text is whatever that value's
            ' ToString produces.
            Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#End Region

End Class
