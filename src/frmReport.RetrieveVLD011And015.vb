' Fills the option controls of two report screens, VLD011 and VLD015, from saved preset tags. Each
' method asks Preset to load the bulk tags for its own report code with the fixed arguments "00"
' and "0001". Only when that load returns True does it copy each tag, looked up by name, into the
' matching control. Both methods use the same tag names and same-named controls, except that
' VLD015 has no combo boxes. Nothing is saved back here.
Imports QSSNETBase
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " VLD011 - Listing of Coverage Information per Coverage Type "
    ''' <summary>
    ''' Restores the VLD011 screen, including its two combo boxes. Every control is set from one
    ''' preset record loaded once at the top.
    ''' </summary>
    Private Sub RetrieveVLD011()

        With VLD011
            ' When the load returns anything but True, no control is touched, so the screen keeps
            ' whatever values it already shows.
            If Preset.GetBulkTags(PresetSystem, "VLD011", "00", "0001") = True Then

                .qtxtBenHistFile.Text = Preset.BulkTagsValue("BenHist", "")
                ' CType on a string raises an exception when the text is not a whole number, such
                ' as "" or "abc". An index outside the item range also raises one. The empty Catch
                ' swallows either case and leaves the current selection as it was, so a bad tag
                ' never stops the remaining fields from loading.
                Try
                    ' For example, a stored "1" selects the second item, while "-1" clears the
                    ' selection.
                    .qcmbLoadEmployeeVD.SelectedIndex = CType(Preset.BulkTagsValue("EmpeVD", ""), Integer)
                Catch ex As Exception
                End Try

                Try
                    ' Uses the same guarded conversion as the employee combo, so a bad value here
                    ' leaves only this one selection unchanged.
                    .qcmbLoadEmployerVD.SelectedIndex = CType(Preset.BulkTagsValue("EmprVD", ""), Integer)
                Catch ex As Exception
                End Try

                ' Text tags go into the boxes exactly as stored, with no parsing or checks, so
                ' empty or malformed values show up as they are.
                .qtxtProcMonth.Text = Preset.BulkTagsValue("ProcMnth", "")
                .qtxtProcYear.Text = Preset.BulkTagsValue("ProcYear", "")
                .qtxtCycleB.Text = Preset.BulkTagsValue("CycleB", "")
                ' The B set and the sets numbered 0 through 9 each read their own cycle, month and
                ' year tags. A change to one set does not carry over to the others.
                .qtxtMoB.Text = Preset.BulkTagsValue("MoB", "")
                .qtxtYearB.Text = Preset.BulkTagsValue("YearB", "")
                .qtxtCycle0.Text = Preset.BulkTagsValue("Cycle0", "")
                .qtxtMo0.Text = Preset.BulkTagsValue("Mo0", "")
                .qtxtYear0.Text = Preset.BulkTagsValue("Year0", "")
                .qtxtCycle1.Text = Preset.BulkTagsValue("Cycle1", "")
                .qtxtMo1.Text = Preset.BulkTagsValue("Mo1", "")
                .qtxtYear1.Text = Preset.BulkTagsValue("Year1", "")
                .qtxtCycle2.Text = Preset.BulkTagsValue("Cycle2", "")
                .qtxtMo2.Text = Preset.BulkTagsValue("Mo2", "")
                .qtxtYear2.Text = Preset.BulkTagsValue("Year2", "")
                .qtxtCycle3.Text = Preset.BulkTagsValue("Cycle3", "")
                .qtxtMo3.Text = Preset.BulkTagsValue("Mo3", "")
                .qtxtYear3.Text = Preset.BulkTagsValue("Year3", "")
                .qtxtCycle4.Text = Preset.BulkTagsValue("Cycle4", "")
                .qtxtMo4.Text = Preset.BulkTagsValue("Mo4", "")
                .qtxtYear4.Text = Preset.BulkTagsValue("Year4", "")
                .qtxtCycle5.Text = Preset.BulkTagsValue("Cycle5", "")
                .qtxtMo5.Text = Preset.BulkTagsValue("Mo5", "")
                .qtxtYear5.Text = Preset.BulkTagsValue("Year5", "")
                .qtxtCycle6.Text = Preset.BulkTagsValue("Cycle6", "")
                .qtxtMo6.Text = Preset.BulkTagsValue("Mo6", "")
                .qtxtYear6.Text = Preset.BulkTagsValue("Year6", "")
                .qtxtCycle7.Text = Preset.BulkTagsValue("Cycle7", "")
                .qtxtMo7.Text = Preset.BulkTagsValue("Mo7", "")
                .qtxtYear7.Text = Preset.BulkTagsValue("Year7", "")
                .qtxtCycle8.Text = Preset.BulkTagsValue("Cycle8", "")
                .qtxtMo8.Text = Preset.BulkTagsValue("Mo8", "")
                .qtxtYear8.Text = Preset.BulkTagsValue("Year8", "")
                .qtxtCycle9.Text = Preset.BulkTagsValue("Cycle9", "")
                .qtxtMo9.Text = Preset.BulkTagsValue("Mo9", "")
                .qtxtYear9.Text = Preset.BulkTagsValue("Year9", "")
                ' The title and the deduction range (From and To) are read last. Their order among
                ' these assignments does not matter, because each line sets a different control.
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtxtDedProcFrom.Text = Preset.BulkTagsValue("DedFrom", "")
                .qtxtDedProcTo.Text = Preset.BulkTagsValue("DedTo", "")
            End If
        End With

    End Sub

#End Region

#Region " VLD015 - Contributions detail listing per Plan "

    ''' <summary>
    ''' Mirrors RetrieveVLD011 without the combo boxes, so every assignment is a plain text copy and
    ''' nothing here can fail on conversion.
    ''' </summary>
    Private Sub RetrieveVLD015()

        With VLD015
            ' The report code "VLD015" selects its own preset record, so these values are kept
            ' apart from those of VLD011 even though the tag names are the same.
            If Preset.GetBulkTags(PresetSystem, "VLD015", "00", "0001") = True Then

                .qtxtBenHistFile.Text = Preset.BulkTagsValue("BenHist", "")

                ' Like the boxes above, the processing month and year are copied as raw text.
                .qtxtProcMonth.Text = Preset.BulkTagsValue("ProcMnth", "")
                .qtxtProcYear.Text = Preset.BulkTagsValue("ProcYear", "")
                .qtxtCycleB.Text = Preset.BulkTagsValue("CycleB", "")
                .qtxtMoB.Text = Preset.BulkTagsValue("MoB", "")
                .qtxtYearB.Text = Preset.BulkTagsValue("YearB", "")
                .qtxtCycle0.Text = Preset.BulkTagsValue("Cycle0", "")
                .qtxtMo0.Text = Preset.BulkTagsValue("Mo0", "")
                .qtxtYear0.Text = Preset.BulkTagsValue("Year0", "")
                .qtxtCycle1.Text = Preset.BulkTagsValue("Cycle1", "")
                .qtxtMo1.Text = Preset.BulkTagsValue("Mo1", "")
                .qtxtYear1.Text = Preset.BulkTagsValue("Year1", "")
                .qtxtCycle2.Text = Preset.BulkTagsValue("Cycle2", "")
                .qtxtMo2.Text = Preset.BulkTagsValue("Mo2", "")
                .qtxtYear2.Text = Preset.BulkTagsValue("Year2", "")
                .qtxtCycle3.Text = Preset.BulkTagsValue("Cycle3", "")
                .qtxtMo3.Text = Preset.BulkTagsValue("Mo3", "")
                .qtxtYear3.Text = Preset.BulkTagsValue("Year3", "")
                .qtxtCycle4.Text = Preset.BulkTagsValue("Cycle4", "")
                .qtxtMo4.Text = Preset.BulkTagsValue("Mo4", "")
                .qtxtYear4.Text = Preset.BulkTagsValue("Year4", "")
                .qtxtCycle5.Text = Preset.BulkTagsValue("Cycle5", "")
                .qtxtMo5.Text = Preset.BulkTagsValue("Mo5", "")
                .qtxtYear5.Text = Preset.BulkTagsValue("Year5", "")
                .qtxtCycle6.Text = Preset.BulkTagsValue("Cycle6", "")
                .qtxtMo6.Text = Preset.BulkTagsValue("Mo6", "")
                .qtxtYear6.Text = Preset.BulkTagsValue("Year6", "")
                .qtxtCycle7.Text = Preset.BulkTagsValue("Cycle7", "")
                .qtxtMo7.Text = Preset.BulkTagsValue("Mo7", "")
                .qtxtYear7.Text = Preset.BulkTagsValue("Year7", "")
                .qtxtCycle8.Text = Preset.BulkTagsValue("Cycle8", "")
                .qtxtMo8.Text = Preset.BulkTagsValue("Mo8", "")
                .qtxtYear8.Text = Preset.BulkTagsValue("Year8", "")
                .qtxtCycle9.Text = Preset.BulkTagsValue("Cycle9", "")
                .qtxtMo9.Text = Preset.BulkTagsValue("Mo9", "")
                .qtxtYear9.Text = Preset.BulkTagsValue("Year9", "")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                .qtxtDedProcFrom.Text = Preset.BulkTagsValue("DedFrom", "")
                .qtxtDedProcTo.Text = Preset.BulkTagsValue("DedTo", "")

            End If
        End With

    End Sub

#End Region

End Class
