' Restores saved report settings into the option controls of the PAY328, DE6SUB, DE9PRE and PAY329
' report objects. Each Retrieve method first calls Preset.GetBulkTags with PresetSystem, the
' report name, "00" and "0001", and only when that returns True reads single values by tag name
' through Preset.BulkTagsValue and writes them into controls. That order matters because
' BulkTagsValue reads from whatever set GetBulkTags last loaded into the shared Preset object.
' District combo boxes are set through SetDistrictCombo, which picks the item whose leading digits
' match the stored district number. Conversions that can fail sit in Try blocks so a bad value
' leaves that control as it was.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORControls = TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Pre-set Data"

    ''' <summary>
    ''' Fills the PAY328 option controls from its saved preset. If GetBulkTags returns False, no
    ''' control is touched.
    ''' </summary>
    Private Sub RetrievePAY328()
        With PAY328
            ' Every later BulkTagsValue call in this block reads from the set loaded here.
            If Preset.GetBulkTags(PresetSystem, "PAY328", "00", "0001") Then
                'Bulk tags found
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' SetDistrictCombo already swallows its own exceptions, so this outer Try changes
                ' nothing about which item ends up selected.
                Try
                    SetDistrictCombo(.qcmbDistrict, "Dist")
                Catch ex As Exception
                End Try
                .qcmbBxSort.SelectedValue = Preset.BulkTagsValue("Sort")
                .qcmbIncludeCancelled.SelectedValue = Preset.BulkTagsValue("IncCanc")
                .qcmbDetailLevel.SelectedValue = Preset.BulkTagsValue("DtlLvl")
                .qtxtHistoryFrom.Text = Preset.BulkTagsValue("HistFrom")
                .qtxtHistoryTo.Text = Preset.BulkTagsValue("HistTo")
                .qcmbInterpretDate.SelectedValue = Preset.BulkTagsValue("IntDate")
                .qtxtFileMnemonic.Text = Preset.BulkTagsValue("FileMn")
                ' Restores 16 by 7 = 112 file grid cells. Each tag name is "File" plus x and y as
                ' two digits, so x = 3, y = 5 reads "File0305" into the cell addressed by (5, 3).
                For x As Integer = 0 To 15
                    For y As Integer = 0 To 6
                        .qgrdFiles.SetCellValue(y, x, Preset.BulkTagsValue("File" & x.ToString.PadLeft(2, CChar("0")) & y.ToString.PadLeft(2, CChar("0"))))
                    Next
                Next
                .qcmbIncludeTransfers.SelectedValue = Preset.BulkTagsValue("IncTran")
                ' The mask may be saved as an index or as item text. "2" selects index 2.
                ' Non-numeric text makes CInt throw, and the catch then selects the item by its
                ' text instead. An out-of-range index throws too and takes the same fallback.
                Try
                    .qcmbBxSsnMask.SelectedIndex = CInt(Preset.BulkTagsValue("SSNMask"))
                Catch ex As Exception
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask")
                End Try
                ' Each of the ten SSN entries has its own district combo, read from tags "Dist1"
                ' to "Dist10", paired with the masked boxes filled from "SSN1" to "SSN10".
                SetDistrictCombo(.qcmbSSNDi1, "Dist1")
                SetDistrictCombo(.qcmbSSNDi2, "Dist2")
                SetDistrictCombo(.qcmbSSNDi3, "Dist3")
                SetDistrictCombo(.qcmbSSNDi4, "Dist4")
                SetDistrictCombo(.qcmbSSNDi5, "Dist5")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
                SetDistrictCombo(.qcmbSSNDi6, "Dist6")
                SetDistrictCombo(.qcmbSSNDi7, "Dist7")
                SetDistrictCombo(.qcmbSSNDi8, "Dist8")
                SetDistrictCombo(.qcmbSSNDi9, "Dist9")
                SetDistrictCombo(.qcmbSSNDi10, "Dist10")
                .mskSSN6.Text = Preset.BulkTagsValue("SSN6")
                .mskSSN7.Text = Preset.BulkTagsValue("SSN7")
                .mskSSN8.Text = Preset.BulkTagsValue("SSN8")
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9")
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10")

                ' Ten entries keyed "Main00" to "Main09" go into grdMain, with 1 as the first
                ' index and the row counter y as the second.
                For y As Integer = 0 To 9
                    .grdMain.Item(1, y).Value = Preset.BulkTagsValue("Main" & y.ToString.PadLeft(2, CChar("0")))
                Next

                ' The benefit combos are set through Text, not SelectedValue, so the saved string
                ' is shown as it is stored.
                .qcmbBenefit1.Text = Preset.BulkTagsValue("Bene1")
                .qcmbBenefit2.Text = Preset.BulkTagsValue("Bene2")
                .qcmbBenefit3.Text = Preset.BulkTagsValue("Bene3")
                .qcmbBenefit4.Text = Preset.BulkTagsValue("Bene4")
                .qcmbBenefit5.Text = Preset.BulkTagsValue("Bene5")
                .qcmbBenefit6.Text = Preset.BulkTagsValue("Bene6")
                .qcmbBenefit7.Text = Preset.BulkTagsValue("Bene7")
                .qcmbBenefit8.Text = Preset.BulkTagsValue("Bene8")
                .qcmbBenefit9.Text = Preset.BulkTagsValue("Bene9")
                .qcmbBenefit10.Text = Preset.BulkTagsValue("Bene10")

                .qcmbBenefit11.Text = Preset.BulkTagsValue("Bene11")
                .qcmbBenefit12.Text = Preset.BulkTagsValue("Bene12")
                .qcmbBenefit13.Text = Preset.BulkTagsValue("Bene13")
                .qcmbBenefit14.Text = Preset.BulkTagsValue("Bene14")
                .qcmbBenefit15.Text = Preset.BulkTagsValue("Bene15")
                .qcmbBenefit16.Text = Preset.BulkTagsValue("Bene16")
                .qcmbBenefit17.Text = Preset.BulkTagsValue("Bene17")
                .qcmbBenefit18.Text = Preset.BulkTagsValue("Bene18")
                .qcmbBenefit19.Text = Preset.BulkTagsValue("Bene19")
                .qcmbBenefit20.Text = Preset.BulkTagsValue("Bene20")

                .qcmbBenefit21.Text = Preset.BulkTagsValue("Bene21")
                .qcmbBenefit22.Text = Preset.BulkTagsValue("Bene22")
                .qcmbBenefit23.Text = Preset.BulkTagsValue("Bene23")
                .qcmbBenefit24.Text = Preset.BulkTagsValue("Bene24")
                ' These combos match the stored string against their item values.
                .qcmbCLSize.SelectedValue = Preset.BulkTagsValue("CLSize")
                .qcmbCLSlot.SelectedValue = Preset.BulkTagsValue("CLSlot")
                .qtxtSearchOn.Text = Preset.BulkTagsValue("SrchOn")
                .qcmbCaseSense.SelectedValue = Preset.BulkTagsValue("CaseSns")
                ' CBool throws on text it cannot read as a Boolean. The empty catch then leaves
                ' the checkbox in its current state.
                Try
                    .qchkRepeatEmpName.Checked = CBool(Preset.BulkTagsValue("RptName"))
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the DE6SUB options from the preset keyed "DE6SUB". It follows the same load-then-read
    ''' order as RetrievePAY328.
    ''' </summary>
    Private Sub RetrieveDE6SUB()
        With DE6SUB
            If Preset.GetBulkTags(PresetSystem, "DE6SUB", "00", "0001") Then
                'Bulk tags found
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qcmbQuarter.SelectedValue = Preset.BulkTagsValue("Qtr")
                .qtxtCalendarYear.Text = Preset.BulkTagsValue("CalYear")
                ' The single "PayCode" tag goes straight into the first pay-code text box.
                .qtxtBoxPayCode1.Text = Preset.BulkTagsValue("PayCode")
                .qcmbSelectEmp.SelectedValue = Preset.BulkTagsValue("Emp")
                .qtxtBoxNameFrom.Text = Preset.BulkTagsValue("NameFrom")
                .qtxtBoxNameTo.Text = Preset.BulkTagsValue("NameTo")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
                .qtxtTaxYear.Text = Preset.BulkTagsValue("TaxYear")
                .qcmbWorkSite.SelectedValue = Preset.BulkTagsValue("WorkSite")
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("FYYear")
                ' CDate throws on a missing or unparseable date. The empty catch then keeps the
                ' date picker's existing value.
                Try
                    .qdtpControlDate.Value = CDate(Preset.BulkTagsValue("CtrlDate"))
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the DE9PRE options. Its pay code goes through a user control that takes an array
    ''' instead of a text box.
    ''' </summary>
    Private Sub RetrieveDE9PRE()
        With DE9PRE
            If Preset.GetBulkTags(PresetSystem, "DE9PRE", "00", "0001") Then
                'Bulk tags found
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' Declaring (10) gives an 11-element array, indexes 0 through 10. Only index 0 is
                ' assigned below, so the rest stay Nothing when passed to SetValues.
                Dim payCodes(10) As String
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qcmbQuarter.SelectedValue = Preset.BulkTagsValue("Qtr")
                .qtxtCalendarYear.Text = Preset.BulkTagsValue("CalYear")
                .qcmbSelectEmp.SelectedValue = Preset.BulkTagsValue("Emp")
                .qtxtBoxNameFrom.Text = Preset.BulkTagsValue("NameFrom")
                .qtxtBoxNameTo.Text = Preset.BulkTagsValue("NameTo")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
                .qtxtTaxYear.Text = Preset.BulkTagsValue("TaxYear")
                .qcmbWorkSite.SelectedValue = Preset.BulkTagsValue("WorkSite")
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("FYYear")
                Try
                    .qdtpControlDate.Value = CDate(Preset.BulkTagsValue("CtrlDate"))
                Catch ex As Exception
                End Try
                ' The saved pay code becomes the first entry of the array handed to
                ' UcMFPayCode1.SetValues.
                payCodes(0) = Preset.BulkTagsValue("PayCode")
                .UcMFPayCode1.SetValues(payCodes)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Restores the subset of the PAY328 fields that PAY329 shares, using the same tag names. It
    ''' has no sort, main grid, benefit, SSN 6 to 10 or search fields.
    ''' </summary>
    Private Sub RetrievePAY329()
        With PAY329
            If Preset.GetBulkTags(PresetSystem, "PAY329", "00", "0001") Then
                'Bulk tags found
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                SetDistrictCombo(.qcmbDistrict, "Dist")
                .qcmbIncludeCancelled.SelectedValue = Preset.BulkTagsValue("IncCanc")
                .qcmbDetailLevel.SelectedValue = Preset.BulkTagsValue("DtlLvl")
                .qtxtHistoryFrom.Text = Preset.BulkTagsValue("HistFrom")
                .qtxtHistoryTo.Text = Preset.BulkTagsValue("HistTo")
                .qcmbInterpretDate.SelectedValue = Preset.BulkTagsValue("IntDate")
                .qtxtFileMnemonic.Text = Preset.BulkTagsValue("FileMn")
                ' The same 16 by 7 "Filexxyy" tag layout as PAY328, for example "File1506" for x =
                ' 15, y = 6.
                For x As Integer = 0 To 15
                    For y As Integer = 0 To 6
                        .qgrdFiles.SetCellValue(y, x, Preset.BulkTagsValue("File" & x.ToString.PadLeft(2, CChar("0")) & y.ToString.PadLeft(2, CChar("0"))))
                    Next
                Next
                .qcmbIncludeTransfers.SelectedValue = Preset.BulkTagsValue("IncTran")
                ' The same index-first, text-fallback restore of the SSN mask as in
                ' RetrievePAY328.
                Try
                    .qcmbBxSsnMask.SelectedIndex = CInt(Preset.BulkTagsValue("SSNMask"))
                Catch ex As Exception
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask")
                End Try
                SetDistrictCombo(.qcmbSSNDi1, "Dist1")
                SetDistrictCombo(.qcmbSSNDi2, "Dist2")
                SetDistrictCombo(.qcmbSSNDi3, "Dist3")
                SetDistrictCombo(.qcmbSSNDi4, "Dist4")
                SetDistrictCombo(.qcmbSSNDi5, "Dist5")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Selects the combo item whose first two characters equal the stored district number,
    ''' zero-padded to two digits. It passes TELTANORClass.UserDiNo as text as the second argument
    ''' to BulkTagsValue. Any exception is swallowed and ends the search.
    ''' </summary>
    Sub SetDistrictCombo(ByRef combo As TELTANORControls.TELTANORComboBox, ByVal fieldname As String)
        Try
            Dim tempdi As String
            tempdi = Preset.BulkTagsValue(fieldname, TELTANORClass.UserDiNo.ToString)
            ' A disabled combo is skipped entirely, so its selection is never changed by the
            ' preset.
            If combo.Enabled Then
                ' When no item matches, the loop runs until reading an item throws. The catch then
                ' ends the method with the selection unchanged.
                For i As Integer = 0 To combo.Items.Count
                    ' Items shorter than two characters are skipped so Substring(0, 2) cannot be
                    ' called on them.
                    If combo.Items(i).ToString.Length > 1 Then
                        ' Val reads the leading number, and "{0:00}" pads it. A stored "7" gives
                        ' "07", which matches an item such as "07 North". A number above 99
                        ' formats to three digits and can never equal a two-character prefix.
                        If combo.Items(i).ToString.Substring(0, 2) = String.Format("{0:00}", Val(Preset.BulkTagsValue(fieldname, TELTANORClass.UserDiNo.ToString))) Then
                            combo.SelectedIndex = i
                            Exit For
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like SetDistrictCombo but compares three-digit codes. An item shorter than three
    ''' characters makes Substring throw, and that ends the search through the empty catch.
    ''' </summary>
    Sub SetDistrictComboQDBI(ByRef combo As TELTANORControls.TELTANORComboBox, ByVal fieldname As String)
        Try
            If combo.Enabled Then
                For i As Integer = 0 To combo.Items.Count
                    ' The prefix is trimmed and then zero-padded. An item starting " 5 " becomes
                    ' "005", and a stored "5" formatted with "{0:000}" also becomes "005", so the
                    ' two match.
                    If combo.Items(i).ToString.Substring(0, 3).Trim.PadLeft(3, "0"c) = String.Format("{0:000}", Val(Preset.BulkTagsValue(fieldname, TELTANORClass.UserDiNo.ToString))) Then
                        combo.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The Cancel/Close menu item closes this form.
    ''' </summary>
    Private Sub CancelCloseF12ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelCloseF12ToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
