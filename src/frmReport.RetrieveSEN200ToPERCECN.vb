' Copies saved preset values back into the controls of the panels that frmReport holds, such as
' ACA200, SEN200 and PERCECN. Each Retrieve method first calls Preset.GetBulkTags to load one
' stored tag set. The set is keyed either by a fixed code or by selTree in upper case. Only when
' that call returns True does the method read named tags through Preset.BulkTagsValue, which takes
' no report key, so GetBulkTags must run first for the values to belong to the right panel.
' Multi-value pickers receive a String array through SetValues instead of one value per control.
#Region "Imports"
Imports System.IO
Imports TELTANORNetDatabases
Imports TELTANORSystem.GUI.Controls
#End Region

Partial Public Class frmReport
    Inherits Form

#Region "Controls"

#Region "Accumulators"
#End Region

#Region "Core"
#End Region

#Region "HRX XP"
#End Region

#End Region

#Region "Retrieve"

#Region "Accumulators"
#End Region

#Region "Core"

    ''' <summary>
    ''' Loads the "ACA200" tag set under a fixed key rather than selTree. If GetBulkTags returns
    ''' False, every control keeps its current value.
    ''' </summary>
    Public Sub RetrieveACA200()
        With ACA200
            If Preset.GetBulkTags(PresetSystem, "ACA200") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                SetDistrictCombo(.qcmbDistrict, "Dist")
                ' Looks controls up by a name built at run time, so each i from 1 to 10 must match
                ' a control in the named group box. For example, i = 3 reads tags "MCFrom3" and
                ' "MCTo3" into qtxtClassFrom3 and qtxtClassTo3 in GroupBox1. It then reads
                ' "HL1Col3", "HL2Col3", "SFCol3" and "STCol3" into the four GroupBox2 boxes that
                ' end in 3.
                For i As Integer = 1 To 10
                    Dim name As String
                    name = "qtxtClassFrom" & i.ToString
                    .GroupBox1.Controls(name).Text = Preset.BulkTagsValue("MCFrom" & i.ToString)
                    name = "qtxtClassTo" & i.ToString
                    .GroupBox1.Controls(name).Text = Preset.BulkTagsValue("MCTo" & i.ToString)

                    name = "qtxtHeaderLine1Col" & i.ToString
                    .GroupBox2.Controls(name).Text = Preset.BulkTagsValue("HL1Col" & i.ToString)
                    name = "qtxtHeaderLine2Col" & i.ToString
                    .GroupBox2.Controls(name).Text = Preset.BulkTagsValue("HL2Col" & i.ToString)
                    name = "qtxtSubFromCol" & i.ToString
                    .GroupBox2.Controls(name).Text = Preset.BulkTagsValue("SFCol" & i.ToString)
                    name = "qtxtSubToCol" & i.ToString
                    .GroupBox2.Controls(name).Text = Preset.BulkTagsValue("STCol" & i.ToString)
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses the fixed key "SEN200". Check boxes, dates and SelectedIndex are assigned the stored
    ''' values directly, so each one depends on VB implicit conversion of that value to the
    ''' property's type.
    ''' </summary>
    Public Sub RetrieveSEN200()
        Dim tempString() As String
        With SEN200
            If Preset.GetBulkTags(PresetSystem, "SEN200") Then
                ' ReDim (10) creates 11 elements, 0 to 10. The loop below fills only 0 to 9, so
                ' element 10 stays Nothing when the array reaches SetValues.
                ReDim tempString(10)
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year")
                .qdateEffectiveDate.Value = Preset.BulkTagsValue("EffDate")
                .qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask")
                .qchkIncludeTerm.Checked = Preset.BulkTagsValue("InclTerm")
                .qdateTermDate.Value = Preset.BulkTagsValue("TermDate")
                .qcmbAdjusted.SelectedValue = Preset.BulkTagsValue("Adjust")
                .qchkPageBreak.Checked = Preset.BulkTagsValue("Page")
                .qchkShowActive.Checked = Preset.BulkTagsValue("Active")
                .qchkPrintAddress.Checked = Preset.BulkTagsValue("Addr")
                For ndx As Integer = 0 To 9
                    ' Job category keys are zero-based, "JCat0" to "JCat9", unlike the job code
                    ' boxes below, which use keys 1 to 10.
                    tempString(ndx) = Preset.BulkTagsValue("JCat" & ndx.ToString)
                Next
                .UcMFJobCategory1.SetValues(tempString)
                .qtxtJobCodeFrom1.Text = Preset.BulkTagsValue("JCodeF1")
                .qtxtJobCodeTo1.Text = Preset.BulkTagsValue("JCodeT1")
                .qtxtJobCodeFrom2.Text = Preset.BulkTagsValue("JCodeF2")
                .qtxtJobCodeTo2.Text = Preset.BulkTagsValue("JCodeT2")
                .qtxtJobCodeFrom3.Text = Preset.BulkTagsValue("JCodeF3")
                .qtxtJobCodeTo3.Text = Preset.BulkTagsValue("JCodeT3")
                .qtxtJobCodeFrom4.Text = Preset.BulkTagsValue("JCodeF4")
                .qtxtJobCodeTo4.Text = Preset.BulkTagsValue("JCodeT4")
                .qtxtJobCodeFrom5.Text = Preset.BulkTagsValue("JCodeF5")
                .qtxtJobCodeTo5.Text = Preset.BulkTagsValue("JCodeT5")
                .qtxtJobCodeFrom6.Text = Preset.BulkTagsValue("JCodeF6")
                .qtxtJobCodeTo6.Text = Preset.BulkTagsValue("JCodeT6")
                .qtxtJobCodeFrom7.Text = Preset.BulkTagsValue("JCodeF7")
                .qtxtJobCodeTo7.Text = Preset.BulkTagsValue("JCodeT7")
                .qtxtJobCodeFrom8.Text = Preset.BulkTagsValue("JCodeF8")
                .qtxtJobCodeTo8.Text = Preset.BulkTagsValue("JCodeT8")
                .qtxtJobCodeFrom9.Text = Preset.BulkTagsValue("JCodeF9")
                .qtxtJobCodeTo9.Text = Preset.BulkTagsValue("JCodeT9")
                .qtxtJobCodeFrom10.Text = Preset.BulkTagsValue("JCodeF10")
                .qtxtJobCodeTo10.Text = Preset.BulkTagsValue("JCodeT10")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses the fixed key "PER770" and feeds four multi-value pickers from one shared array.
    ''' </summary>
    Public Sub RetrievePER770()
        Dim tempString() As String
        Dim i As Integer
        With PER770
            If Preset.GetBulkTags(PresetSystem, "PER770") Then
                ' The 21-element array (0 to 20) is reused by every loop below and never cleared
                ' between them. Each loop overwrites only its own index range, 0 to 9 or 0 to 14,
                ' and later indices keep whatever an earlier loop put there.
                ReDim tempString(20)
                .qdateFrom.Value = Preset.BulkTagsValue("DateFrom")
                .qdateTo.Value = Preset.BulkTagsValue("DateTo")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RepType")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort")
                .qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask")
                .qtxtSSNMaskChar.Text = Preset.BulkTagsValue("MaskChar")
                For i = 0 To 9
                    tempString(i) = Preset.BulkTagsValue("BU" & CStr(i))
                Next i
                .UcMFBargainingUnit1.SetValues(tempString)
                For i = 0 To 9
                    tempString(i) = Preset.BulkTagsValue("LG" & CStr(i))
                Next i
                .UcMFLeaveGroup1.SetValues(tempString)
                ' This loop fills 15 slots, "SSN0" to "SSN14", more than the 10 filled by the
                ' other loops in this method.
                For i = 0 To 14
                    tempString(i) = Preset.BulkTagsValue("SSN" & CStr(i))
                Next i
                .UcMFSSN1.SetValues(tempString)
                For i = 0 To 9
                    tempString(i) = Preset.BulkTagsValue("LOC" & i.ToString)
                Next i
                .UcMFWorkLocation1.SetValues(tempString)
            End If
        End With
    End Sub

    ''' <summary>
    ''' From here on the tag set key is selTree.ToUpper, so these methods load the right preset only
    ''' when selTree names this panel's report.
    ''' </summary>
    Public Sub RetrieveSMF100()
        With SMF100
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' SelectedValue is matched against the combo's value member, so a stored value
                ' with no matching entry selects nothing.
                .qcmbRunMode.SelectedValue = Preset.BulkTagsValue("Mode")
            End If
        End With
    End Sub

    Public Sub RetrieveSMFBMR()
        With SMFBMR
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores a file path as plain text. No check is made here that the file exists.
    ''' </summary>
    Public Sub RetrieveSMLOAD()
        With SMLOAD
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qcmbDeleteExisting.SelectedValue = Preset.BulkTagsValue("Delete")
                .qtxtBxFile.Text = Preset.BulkTagsValue("File")
                .qcmbBlankEmp.SelectedValue = Preset.BulkTagsValue("Blank")
            End If
        End With
    End Sub

    ''' <summary>
    ''' This method sets only its six restored controls and leaves the rest of the panel as it is.
    ''' </summary>
    Public Sub RetrieveCRD005()
        With CRD005
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtCredFile.Text = Preset.BulkTagsValue("CTCFile")
                .qtxtSSNFile.Text = Preset.BulkTagsValue("SSNFile")
                .qtxtSubsetFile.Text = Preset.BulkTagsValue("SubFile")
                .qcmbDistrict.SelectedValue = Preset.BulkTagsValue("Dist")
                .qcmbSSNFormat.SelectedValue = Preset.BulkTagsValue("SSNForm")
                .qcmbUseSSNSEID.SelectedValue = Preset.BulkTagsValue("SSNSEID")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Besides the simple fields, this method restores two multi-value pickers and two history
    ''' dates whose values may not be valid.
    ''' </summary>
    Public Sub RetrievePAY9SB()
        Dim tempString() As String
        Dim j As Integer
        With PAY9SB
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode")
                ' IsDate guards each date picker, so an empty or unparseable "DateFrom" or
                ' "DateTo" leaves that picker's current value in place instead of assigning it.
                If IsDate(Preset.BulkTagsValue("DateFrom")) Then _
                .qdateHistoryFrom.Value = Preset.BulkTagsValue("DateFrom")
                If IsDate(Preset.BulkTagsValue("DateTo")) Then _
                .qdateHistoryTo.Value = Preset.BulkTagsValue("DateTo")
                ' Voluntary deduction keys are one-based: j = 0 reads "VD1" and j = 4 reads "VD5".
                ' Only elements 0 to 4 of the 11 elements are set.
                ReDim tempString(10)
                For j = 0 To 4
                    tempString(j) = Preset.BulkTagsValue("VD" & CStr(j + 1))
                Next j
                .UcMFVolDed1.SetValues(tempString)
                .qchckBxTerm.Checked = Preset.BulkTagsValue("Term")
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("Year")
                .qtxtBxPayType1.Text = Preset.BulkTagsValue("PayType")
                .qtxtStaDed1.Text = Preset.BulkTagsValue("StatDed")
                ' The second ReDim gives a fresh array with every element Nothing, so the pay
                ' schedule picker receives only element 0, with no leftover "VD" values.
                ReDim tempString(10)
                tempString(0) = Preset.BulkTagsValue("PaySched")
                .UcMFPaySchedules1.SetValues(tempString)
                .qacCreditAccount.Text = Preset.BulkTagsValue("Acct")
            End If
        End With
    End Sub

    ''' <summary>
    ''' This panel has a different title control, qtxtBxRepTitle3, from the qtxtBxRpTitle used by
    ''' most panels.
    ''' </summary>
    Public Sub RetrievePYB000()
        With PYB000
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title")
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year")
            End If
        End With
    End Sub

    ''' <summary>
    ''' The year goes to txtFiscalYear, and the W4SDP tag is assigned straight to a check box.
    ''' </summary>
    Public Sub RetrievePYB400()
        With PYB400
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .txtFiscalYear.Text = Preset.BulkTagsValue("Year")
                .qcmbLoadOption.SelectedValue = Preset.BulkTagsValue("Load")
                .qcmbPaySchedule.SelectedValue = Preset.BulkTagsValue("PaySched")
                .qchkUseW4.Checked = Preset.BulkTagsValue("W4SDP")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores a 6-by-16 site grid, so the grid must already hold at least 6 rows and 16 columns.
    ''' </summary>
    Public Sub RetrievePYB010()
        With PYB010
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title")
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year")
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Select")
                .txtBatchFrom.Text = Preset.BulkTagsValue("From")
                .txtBatchTo.Text = Preset.BulkTagsValue("To")
                ' The tag key joins row then column with no separator. Because r is one digit (0
                ' to 5), keys stay distinct: r = 1, c = 12 gives "Site112", and r = 0, c = 5 gives
                ' "Site05". The grid's Item takes column first, then row.
                For r As Integer = 0 To 5
                    For c As Integer = 0 To 15
                        .qgrdSites.Item(c, r).Value = Preset.BulkTagsValue("Site" & r.ToString & c.ToString)
                    Next
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same grid layout and key scheme as RetrievePYB010, plus transaction dates and up to ten code
    ''' boxes.
    ''' </summary>
    Public Sub RetrievePYB200()
        Dim ctlName As String

        With PYB200
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title")
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year")
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                .txtBatchFrom.Text = Preset.BulkTagsValue("From")
                .txtBatchTo.Text = Preset.BulkTagsValue("To")
                .qdateTransactionFrom.Value = Preset.BulkTagsValue("DateFrom")
                .qdateTransactionTo.Value = Preset.BulkTagsValue("DateTo")
                For ndx As Integer = 1 To 10
                    ctlName = "qtxtCode" & ndx.ToString
                    ' ContainsKey skips any code number whose box is not on the panel, so fewer
                    ' than ten qtxtCode controls are allowed here.
                    If .Controls.ContainsKey(ctlName) Then
                        .Controls(ctlName).Text = Preset.BulkTagsValue("Code" & ndx.ToString)
                    End If
                Next
                .qcmbOption.SelectedValue = Preset.BulkTagsValue("Option")
                For r As Integer = 0 To 5
                    For c As Integer = 0 To 15
                        .qgrdSites.Item(c, r).Value = Preset.BulkTagsValue("Site" & r.ToString & c.ToString)
                    Next
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' tempString(10) has 11 elements. Both pay type loops write only indices 0 to 4, and the
    ''' second loop overwrites what the first wrote.
    ''' </summary>
    Public Sub RetrievePTA200()
        Dim tempString(10) As String
        Dim ctlName As String
        Dim i As Integer

        With PTA200
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .txtBatch.Text = Preset.BulkTagsValue("Batch")
                .qcmbTransactionType.SelectedValue = Preset.BulkTagsValue("TranType")
                .qcmbSite.SelectedValue = Preset.BulkTagsValue("Site")
                .qdateStart.Value = Preset.BulkTagsValue("DateFrom")
                .qdateEnd.Value = Preset.BulkTagsValue("DateTo")
                ' The key is "PT1" followed by i + 1, so the first picker reads "PT11" to "PT15".
                ' The second loop reads "PT21" to "PT25" for UcMFPayType2.
                For i = 0 To 4
                    tempString(i) = Preset.BulkTagsValue("PT1" & CStr(i + 1))
                Next i
                .UcMFPayType1.SetValues(tempString)
                For i = 0 To 4
                    tempString(i) = Preset.BulkTagsValue("PT2" & CStr(i + 1))
                Next i
                .UcMFPayType2.SetValues(tempString)

                ' Reads the twelve pay schedule boxes by name, tags "PaySch1" to "PaySch12", from
                ' the panel's own Controls collection.
                For i = 1 To 12
                    ctlName = "qtxtPaySched" & i.ToString
                    .Controls(ctlName).Text = Preset.BulkTagsValue("PaySch" & i.ToString)
                Next i
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shares the Batch, TranType and Site tags with PTA200, but reads them from its own tag set.
    ''' </summary>
    Public Sub RetrievePTA210()
        With PTA210
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .txtBatch.Text = Preset.BulkTagsValue("Batch")
                .qcmbTransactionType.SelectedValue = Preset.BulkTagsValue("TranType")
                .qcmbSite.SelectedValue = Preset.BulkTagsValue("Site")
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title")
            End If
        End With
    End Sub

    ''' <summary>
    ''' The Option and Year tags restore a combo selection and a year text box.
    ''' </summary>
    Public Sub RetrievePTA400()
        With PTA400
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .txtBatch.Text = Preset.BulkTagsValue("Batch")
                .qcmbOption.SelectedValue = Preset.BulkTagsValue("Option")
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title")
                .qtxtYear.Text = Preset.BulkTagsValue("Year")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores only the From and To text values.
    ''' </summary>
    Public Sub RetrievePTA910()
        With PTA910
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtFrom.Text = Preset.BulkTagsValue("From")
                .qtxtTo.Text = Preset.BulkTagsValue("To")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores report options, a pay date range and an SSN list of up to 20 entries.
    ''' </summary>
    Public Sub RetrieveXPIR10()
        With XPIR10
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qchkIncludeProcessed.Checked = Preset.BulkTagsValue("InclProc")
                .qchkCreateFile.Checked = Preset.BulkTagsValue("CrFile")
                .qchkCreateReport.Checked = Preset.BulkTagsValue("CrRpt")
                .qtxtBxRepTitle.Text = Preset.BulkTagsValue("Title")
                .qchkIncludePayroll.Checked = Preset.BulkTagsValue("InclPay")
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                ' Unlike the other panels, this one sets the mask through SelectedItem. The stored
                ' value is matched against the combo's items, not used as a position.
                .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask")
                ' Dates go through the DateOnScreen property of the qdtp controls rather than
                ' Value.
                .qdtpPayDateFrom.DateOnScreen = Preset.BulkTagsValue("FromDate")
                .qdtpPayDateTo.DateOnScreen = Preset.BulkTagsValue("ToDate")
                .qcmbReportType.SelectedValue = Preset.BulkTagsValue("RptType")
                Dim tempString() As String
                Dim ndx As Integer
                ' Sized 21 (0 to 20) while the loop fills 0 to 19, "SSN0" to "SSN19", so the last
                ' element stays Nothing.
                ReDim tempString(20)
                For ndx = 0 To 19
                    tempString(ndx) = Preset.BulkTagsValue("SSN" & CStr(ndx))
                Next ndx
                .UcMFSSN1.SetValues(tempString)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores a title and a payroll id text.
    ''' </summary>
    Public Sub RetrieveXPI200()
        With XPI200
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title")
                .txtPayrollID.Text = Preset.BulkTagsValue("PayID")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds sort, rollup and detail combo selections to the title and payroll id.
    ''' </summary>
    Public Sub RetrieveXPI410()
        With XPI410
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtBxTitle.Text = Preset.BulkTagsValue("Title")
                .txtPayrollID.Text = Preset.BulkTagsValue("PayID")
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort")
                .qcmbRollup.SelectedValue = Preset.BulkTagsValue("Rollup")
                .qcmbDetailOption.SelectedValue = Preset.BulkTagsValue("Detail")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Each date assignment below is wrapped in its own Try, and the Catch is empty. A value that
    ''' cannot be assigned is therefore ignored, the picker keeps its value, and the next line still
    ''' runs.
    ''' </summary>
    Public Sub RetrieveBEN310()
        With BEN310
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode")
                Try : .qdtpPostDate.Value = Preset.BulkTagsValue("PostDate") : Catch ex As Exception : End Try
                Try : .qdtpBenefitDate.Value = Preset.BulkTagsValue("BenDate") : Catch ex As Exception : End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' The "Sort" tag restores qcmbMode, and the mask uses the key "SSNMSK", not the "SSNMask" used
    ''' by other panels.
    ''' </summary>
    Public Sub RetrievePERCECN()
        With PERCECN
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper) Then
                .qtxtFY.Text = Preset.BulkTagsValue("FY")
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Sort")
                .qcmbSSNMask.SelectedIndex = Preset.BulkTagsValue("SSNMSK")
                Dim tempString(10) As String
                ' Pay schedule keys are one-based ("PS1" to "PS5"), but the SSN loop below uses
                ' zero-based keys ("SSN0" to "SSN4").
                For ndx As Integer = 0 To 4
                    tempString(ndx) = Preset.BulkTagsValue("PS" & (ndx + 1).ToString)
                Next
                .UcMFPaySchedules1.SetValues(tempString)
                ' Reuses the same array. Only indices 0 to 4 are overwritten, so the SSN picker
                ' receives the same 11-element array with these new values in those slots.
                For ndx As Integer = 0 To 4
                    tempString(ndx) = Preset.BulkTagsValue("SSN" & ndx.ToString)
                Next
                .UcMFSSN1.SetValues(tempString)

            End If
        End With
    End Sub

#End Region

#Region "HRX XP"
#End Region

#End Region

End Class
