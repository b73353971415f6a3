' Restores saved report settings from the preset store into the controls of two child screens of
' the report form. Each routine first calls Preset.GetBulkTags with a screen key and then, only if
' that returns True, reads named values with Preset.BulkTagsValue and writes them into controls.
' Values come back as strings and reach indexes, check states and dates through Visual Basic's
' implicit conversions, so risky assignments sit in empty Try blocks and one bad or missing value
' leaves that control unchanged while the rest still load. Order matters in places: the year comes
' before the pay-name list is loaded, and the month comes before the month ID.
Imports TELTANORNetDatabases
Imports System.Data.SqlClient
Imports QSSNETControls
Imports TELTANORNetRestClients.Api.Shared.Models

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the "PAYSUB" preset (keys "00", "0001") into PAYSUB1. If GetBulkTags returns False
    ''' nothing is touched, and every control keeps its current value.
    ''' </summary>
    Public Overloads Sub RetrievePaysub1()

        If Preset.GetBulkTags(PresetSystem, "PAYSUB", "00", "0001") Then

            With Me.PAYSUB1

                ' i numbers the Dist tags and is used again later for the screen loop; cont_
                ' starts as the non-blank "a" so the Do Until loop below runs at least once.
                Dim i As Integer = 0
                Dim cont_ As String = "a"
                ' This one-column table is used only when the district grid has no data source
                ' yet; otherwise it is replaced by the grid's own table.
                Dim Dt As New System.Data.DataTable("District")
                Dim dr As System.Data.DataRow
                Dim dc As New System.Data.DataColumn("District")
                Dt.Columns.Add(dc)

                Try

                    ' A blank SaveDist unchecks the box; any other text is converted to Boolean,
                    ' and text that cannot convert throws and is swallowed, leaving the box as it
                    ' was.
                    If Preset.BulkTagsValue("SaveDist", "").Trim.Length < 1 Then
                        .qckSaveDistricts.Checked = False
                    Else
                        .qckSaveDistricts.Checked = Preset.BulkTagsValue("SaveDist", "")
                    End If
                Catch ex As Exception
                End Try

                ' District exclusions are rebuilt only while the first tab page is enabled;
                ' otherwise the grid and _dtDistrictExcl stay as they are.
                If .qtbCntrlPaySub1.TabPages.Item(0).Enabled Then
                    If Not (.qgrdNtDistrict.DataSource Is Nothing) Then
                        ' Reusing the bound table keeps the grid's columns, and clearing its rows
                        ' stops districts from a previous load from piling up under the new ones.
                        Dt = Me.PAYSUB1.qgrdNtDistrict.DataSource
                        Try
                            Dt.Rows.Clear()
                        Catch ex As Exception
                        End Try
                    End If


                    ' Reads Dist0, Dist1, … and stops at the first missing or blank tag. For
                    ' example, Dist0="A", Dist1="B", Dist2="" yields two rows, and a Dist3 after
                    ' the gap is never read.
                    Do Until (Trim(cont_) = "")
                        cont_ = Preset.BulkTagsValue("Dist" & i.ToString, "")
                        If cont_ Is Nothing Then Exit Do
                        If Trim(cont_) = "" Then Exit Do
                        dr = Dt.NewRow
                        dr.Item(0) = cont_
                        Dt.Rows.Add(dr)

                        i += 1
                    Loop


                    ' The copy taken after rebinding gives _dtDistrictExcl its own rows, so later
                    ' edits in the grid do not change it.
                    .qgrdNtDistrict.DataSource = Dt
                    .qgrdNtDistrict.Columns.Item(0).Width = 280
                    ._dtDistrictExcl = Dt.Copy()
                End If

                Try
                    ' The string is converted to an index; a blank or out-of-range value throws
                    ' and the previous selection stays.
                    .qcmbBxAction.SelectedIndex = Preset.BulkTagsValue("Action", "")
                Catch ex As Exception
                End Try
                Try
                    .qcmbBxFrom.SelectedIndex = Preset.BulkTagsValue("From", "")
                Catch ex As Exception
                End Try
                Try
                    .qcmbBxTo.SelectedIndex = Preset.BulkTagsValue("To", "")
                Catch ex As Exception
                End Try

                ' The year is set first, and LoadPayNameField runs only for a non-blank year. That
                ' way the PayName index below refers to the list that was just loaded.
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year", "")
                If Preset.BulkTagsValue("Year", "") <> "" Then
                    .LoadPayNameField()
                End If
                Try
                    .qcmbBxPayName.SelectedIndex = Preset.BulkTagsValue("PayName", "")
                Catch ex As Exception
                End Try

                Try
                    ' Both dates share one Try, so if PayDate cannot be converted, EndDate is not
                    ' attempted.
                    .qdtpPayDate.Value = Preset.BulkTagsValue("PayDate", "")
                    .qdtpEndDate.Value = Preset.BulkTagsValue("EndDate", "")
                Catch ex As Exception
                End Try

                .qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title", "")

                Try
                    ' SSNMask is first tried as an index; if that fails it is matched against the
                    ' list items as text.
                    .qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask", "")
                Catch ex As Exception
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask", "")
                End Try

                ' Unless tabPageSelected is 2, the tab control is switched to page 2 and then back
                ' to the index saved in SV. Page 2 is therefore shown once before its grid is
                ' written below, while the user's visible tab is kept.
                If .tabPageSelected <> 2 Then
                    Dim SV = .qtbCntrlPaySub1.SelectedIndex
                    .qtbCntrlPaySub1.SelectedIndex = 2
                    .qtbCntrlPaySub1.SelectedIndex = SV
                End If

                ' Fills rows 0 to frmMain.rowC-1 with three cells each, indexed (column, row). For
                ' example, rowC=2 reads Grid10, Grid20, Grid30 into row 0 and Grid11, Grid21,
                ' Grid31 into row 1. Each row has its own Try, so one failing row does not stop
                ' the others.
                For c = 0 To frmMain.rowC - 1
                    Dim aa = (3 * c)
                    Try
                        .qgrdNtLstRpt(0, c).Value = Preset.BulkTagsValue("Grid1" & CStr(c), "")
                        .qgrdNtLstRpt(1, c).Value = Preset.BulkTagsValue("Grid2" & CStr(c), "")
                        .qgrdNtLstRpt(2, c).Value = Preset.BulkTagsValue("Grid3" & CStr(c), "")
                    Catch ex As Exception
                    End Try

                Next c

                ' Text properties accept any string, so these plain assignments need no Try; a
                ' missing tag arrives as whatever BalkTagsValue returns for its "" default.
                .qtxtBoxMaxPay.Text = Preset.BulkTagsValue("MaxPay", "")
                .qtxtBoxNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
                .qtxtBoxNameTo.Text = Preset.BulkTagsValue("NameTo", "")
                .qtxtBoxCtrlGrp1.Text = Preset.BulkTagsValue("CtrlGrp1", "")
                .qtxtBoxCtrlGrp2.Text = Preset.BulkTagsValue("CtrlGrp2", "")
                .qtxtBoxCtrlGrp3.Text = Preset.BulkTagsValue("CtrlGrp3", "")
                .qtxtBoxCtrlGrp4.Text = Preset.BulkTagsValue("CtrlGrp4", "")
                .qtxtBoxCtrlGrp5.Text = Preset.BulkTagsValue("CtrlGrp5", "")
                .qtxtBoxPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtBoxPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtBoxPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtBoxPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtBoxPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtBoxPayLocation1.Text = Preset.BulkTagsValue("PayLoc1", "")
                .qtxtBoxPayLocation2.Text = Preset.BulkTagsValue("PayLoc2", "")
                .qtxtBoxPayLocation3.Text = Preset.BulkTagsValue("PayLoc3", "")
                .qtxtBoxPayLocation4.Text = Preset.BulkTagsValue("PayLoc4", "")
                .qtxtBoxPayLocation5.Text = Preset.BulkTagsValue("PayLoc5", "")
                .qtxtBoxRet1.Text = Preset.BulkTagsValue("Ret1", "")
                .qtxtBoxRet2.Text = Preset.BulkTagsValue("Ret2", "")
                .qtxtBoxRet3.Text = Preset.BulkTagsValue("Ret3", "")
                .qtxtBoxRet4.Text = Preset.BulkTagsValue("Ret4", "")
                .qtxtBoxRet5.Text = Preset.BulkTagsValue("Ret5", "")

                Try
                    ' BalCont goes through the same string-to-Boolean conversion as SaveDist, and
                    ' a failure leaves the check state unchanged.
                    .qchkBalContract.Checked = Preset.BulkTagsValue("BalCont", "")
                Catch ex As Exception
                End Try

                .qtxtBoxGrp.Text = Preset.BulkTagsValue("Group", "")
                .qtxtBxSSN1F.Text = Preset.BulkTagsValue("SSN1F", "")
                .qtxtBxSSN1S.Text = Preset.BulkTagsValue("SSN1S", "")
                .qtxtBxSSN1T.Text = Preset.BulkTagsValue("SSN1T", "")
                .qtxtBxSSN2F.Text = Preset.BulkTagsValue("SSN2F", "")
                .qtxtBxSSN2S.Text = Preset.BulkTagsValue("SSN2S", "")
                .qtxtBxSSN2T.Text = Preset.BulkTagsValue("SSN2T", "")
                .qtxtBxSSN3F.Text = Preset.BulkTagsValue("SSN3F", "")
                .qtxtBxSSN3S.Text = Preset.BulkTagsValue("SSN3S", "")
                .qtxtBxSSN3T.Text = Preset.BulkTagsValue("SSN3T", "")
                .qtxtBxSSN4F.Text = Preset.BulkTagsValue("SSN4F", "")
                .qtxtBxSSN4S.Text = Preset.BulkTagsValue("SSN4S", "")
                .qtxtBxSSN4T.Text = Preset.BulkTagsValue("SSN4T", "")
                .qtxtBxSSN5F.Text = Preset.BulkTagsValue("SSN5F", "")
                .qtxtBxSSN5S.Text = Preset.BulkTagsValue("SSN5S", "")
                .qtxtBxSSN5T.Text = Preset.BulkTagsValue("SSN5T", "")

                Try
                    ' The audit date and the ten screen values share one Try, so a bad AudDate
                    ' skips SetValues entirely. The array has upper bound 10, giving eleven slots;
                    ' the loop fills 0–9 and slot 10 stays Nothing when passed.
                    .qdtScreenAudit.Value = Preset.BulkTagsValue("AudDate", "")
                    Dim screen(10) As String
                    For i = 0 To 9
                        screen(i) = Preset.BulkTagsValue("Screen" & i.ToString, "")
                    Next

                    .UcMFScreens1.SetValues(screen)
                Catch ex As Exception
                End Try

                Try
                    .qcmbBx510Sort.SelectedIndex = Preset.BulkTagsValue("510Sort", "")
                Catch ex As Exception
                End Try
                Try
                    .qcbxPrintDeduction.Checked = Preset.BulkTagsValue("PrintDed", "")
                Catch ex As Exception
                End Try
                Try
                    .qchkSuppressPPO.Checked = Preset.BulkTagsValue("SupDtl", "")
                Catch ex As Exception
                End Try
                Try
                    .qcmbBx512Sort.SelectedIndex = Preset.BulkTagsValue("512Sort", "")
                Catch ex As Exception
                End Try
                .qtxtBxPayType1.Text = Preset.BulkTagsValue("PayType1", "")
                .qtxtBxPayType2.Text = Preset.BulkTagsValue("PayType2", "")
                .qtxtBxPayType3.Text = Preset.BulkTagsValue("PayType3", "")
                .qtxtBxPayType4.Text = Preset.BulkTagsValue("PayType4", "")
                .qtxtBxPayType5.Text = Preset.BulkTagsValue("PayType5", "")
                .qtxtBxPayType6.Text = Preset.BulkTagsValue("PayType6", "")
                .qtxtBxPayType7.Text = Preset.BulkTagsValue("PayType7", "")
                .qtxtBxPayType8.Text = Preset.BulkTagsValue("PayType8", "")
                .qtxtBxPayType9.Text = Preset.BulkTagsValue("PayType9", "")
                ' The tenth box reads the tag "PayType0", not "PayType10"; the CmtType boxes below
                ' follow the same numbering.
                .qtxtBxPayType10.Text = Preset.BulkTagsValue("PayType0", "")
                Try
                    .qcmbBx250Sort.SelectedIndex = Preset.BulkTagsValue("250Sort", "")
                Catch ex As Exception
                End Try
                Try
                    .qcmbBxRCA500Sort.SelectedIndex = Preset.BulkTagsValue("RCA500St", "")
                Catch ex As Exception
                End Try
                Try
                    .qcmbBxCom.SelectedIndex = Preset.BulkTagsValue("Com", "")
                Catch ex As Exception
                End Try

                .qtxtBxError1.Text = Preset.BulkTagsValue("Error1", "")
                .qtxtBxError2.Text = Preset.BulkTagsValue("Error2", "")
                .qtxtBxError3.Text = Preset.BulkTagsValue("Error3", "")
                .qtxtBxError4.Text = Preset.BulkTagsValue("Error4", "")
                .qtxtBxError5.Text = Preset.BulkTagsValue("Error5", "")
                .qtxtBxError6.Text = Preset.BulkTagsValue("Error6", "")
                .qtxtBxError7.Text = Preset.BulkTagsValue("Error7", "")
                .qtxtBxError8.Text = Preset.BulkTagsValue("Error8", "")
                .qtxtBxError9.Text = Preset.BulkTagsValue("Error9", "")
                .qtxtBxError10.Text = Preset.BulkTagsValue("Error10", "")

                .qtxtBxCmtType1.Text = Preset.BulkTagsValue("CmtType1", "")
                .qtxtBxCmtType2.Text = Preset.BulkTagsValue("CmtType2", "")
                .qtxtBxCmtType3.Text = Preset.BulkTagsValue("CmtType3", "")
                .qtxtBxCmtType4.Text = Preset.BulkTagsValue("CmtType4", "")
                .qtxtBxCmtType5.Text = Preset.BulkTagsValue("CmtType5", "")
                .qtxtBxCmtType6.Text = Preset.BulkTagsValue("CmtType6", "")
                .qtxtBxCmtType7.Text = Preset.BulkTagsValue("CmtType7", "")
                .qtxtBxCmtType8.Text = Preset.BulkTagsValue("CmtType8", "")
                .qtxtBxCmtType9.Text = Preset.BulkTagsValue("CmtType9", "")
                .qtxtBxCmtType10.Text = Preset.BulkTagsValue("CmtType0", "")

                Try
                    ' Six date pickers share one Try, so the first value that cannot convert skips
                    ' every picker after it, in the order written.
                    .qdtTmPckrCmtFrom.Value = Preset.BulkTagsValue("DatCmtFr", "")
                    .qdtTmPckrCmtTo.Value = Preset.BulkTagsValue("DatCmtTo", "")
                    .qdtTmPckrSer310F.Value = Preset.BulkTagsValue("Dat215Fr", "")
                    .qdtTmPckrSer310T.Value = Preset.BulkTagsValue("Dat215To", "")
                    .qdtTmPckrArFrom.Value = Preset.BulkTagsValue("DatArFr", "")
                    .qdtTmPckrArTo.Value = Preset.BulkTagsValue("DatArTo", "")
                Catch ex As Exception
                End Try

                .qtxtYear.Text = Preset.BulkTagsValue("310Year", "")

                Try
                    ' The month is set, and then its SelectionChangeCommitted handler is called
                    ' directly with a Nothing sender. Whatever that handler does for the chosen
                    ' month has therefore run before the 310MnID index is applied.
                    .qcboMonth.SelectedIndex = Preset.BulkTagsValue("310Month", "")
                    .qcboMonth_SelectionChangeCommitted(Nothing, New System.EventArgs())
                    .qcboMonthID.SelectedIndex = Preset.BulkTagsValue("310MnID", "")
                Catch ex As Exception
                End Try

                ' The tags keep the names Ser225Fr and Ser225To even though they fill the 320
                ' boxes; the stored names must stay as written or saved presets will no longer
                ' match.
                .qtxtBxSer320.Text = Preset.BulkTagsValue("Ser225Fr", "")
                .qtxtBxArr320.Text = Preset.BulkTagsValue("Ser225To", "")

                Try
                    .qtxtRCA320File.Text = Preset.BulkTagsValue("Ser225Fl", "")
                Catch ex As Exception
                End Try

                .qtxtBxSer615F.Text = Preset.BulkTagsValue("Ser615Fr", "")
                .qtxtBxSer615T.Text = Preset.BulkTagsValue("Ser615Ft", "")

                .qtxtBxSer600F.Text = Preset.BulkTagsValue("Ser600Fr", "")
                .qtxtBxSer600T.Text = Preset.BulkTagsValue("Ser600Ft", "")

                .qtxtBxSnapName.Text = Preset.BulkTagsValue("SnapName", "")
                .qtxtBxSnapDesc.Text = Preset.BulkTagsValue("SnapDesc", "")

                Try
                    .qchkOverwrite.Checked = Preset.BulkTagsValue("OverWrit", "")
                Catch ex As Exception
                End Try

                Try
                    ' These four combos are matched by SelectedValue, which compares against each
                    ' combo's value member, not its position. They share one Try, so a failure
                    ' stops the combos after it.
                    .cboStubSelection.SelectedValue = Preset.BulkTagsValue("StubSel", "")
                    .cboLocationBreak.SelectedValue = Preset.BulkTagsValue("LobBrk", "")
                    .cboBankInfo.SelectedValue = Preset.BulkTagsValue("BankInfo", "")
                    .cboSuppression.SelectedValue = Preset.BulkTagsValue("Supp", "")
                Catch ex As Exception
                End Try
            End With
        End If
    End Sub
    ''' <summary>
    ''' Loads the "PAYSLP" preset into PAYSLP using the same pattern as RetrievePaysub1, limited to
    ''' action, year, pay name, the two dates and the title. It keeps the same order: the year and
    ''' LoadPayNameField come before the PayName index is applied.
    ''' </summary>
    Private Sub RetrievePAYSLP()

        If Preset.GetBulkTags(PresetSystem, "PAYSLP", "00", "0001") Then
            Try
                Me.PAYSLP.qcmbBxAction.SelectedIndex = Preset.BulkTagsValue("Action", "")
            Catch ex As Exception
            End Try
            Me.PAYSLP.qtxtBxYr.Text = Preset.BulkTagsValue("Year", "")
            If Preset.BulkTagsValue("Year", "") <> "" Then
                Me.PAYSLP.LoadPayNameField()
            End If
            Try
                Me.PAYSLP.qcmbBxPayName.SelectedIndex = Preset.BulkTagsValue("PayName", "")
            Catch ex As Exception
            End Try
            Try
                ' As in PAYSUB1, EndDate is skipped when PayDate fails to convert.
                Me.PAYSLP.qdtpPayDate.Value = Preset.BulkTagsValue("PayDate", "")
                Me.PAYSLP.qdtpEndDate.Value = Preset.BulkTagsValue("EndDate", "")
            Catch ex As Exception
            End Try
            Me.PAYSLP.qtxtBxRepTitle3.Text = Preset.BulkTagsValue("Title", "")
        End If
    End Sub

End Class
