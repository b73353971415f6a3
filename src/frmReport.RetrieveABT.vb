' Restores saved report settings into the form's report panels, one method per panel. Each method
' first asks Preset.GetBulkTags to load that panel's tag set under PresetSystem, and only when
' that returns True reads values by key with Preset.BulkTagsValue and writes them into the panel's
' controls. The lookups take no handle to the loaded set, so they read whatever Preset last
' loaded, and each must follow the GetBulkTags call in the same method. Conversions that can fail,
' such as indexes, dates and check states, sit in Try blocks whose empty Catch leaves the control
' as it was. Text and SelectedValue assignments are unguarded, so an exception there ends the
' method and leaves every later control unfilled.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " CLASS-LEVEL DECLARATIONS "

#End Region

#Region " SUBS USED EXCLUSIVELY IN THIS PART OF FRMREPORT "

    ' ***************************************************************
    ' * RETRIEVE BULK TAGS FOR ABT400 AND SHOW THEM ON WIN FORM     *     
    ' ***************************************************************
    Private Sub RetrieveAbt400()

        ' When GetBulkTags returns False no control is touched, so the panel keeps whatever it
        ' showed before; every lookup below depends on the set this call loads.
        If Preset.GetBulkTags(PresetSystem, "ABT400", "00", "0001") Then

            ' Text assignments like this one sit outside any Try, so an exception here leaves the
            ' method and every later control is left unfilled.
            UcABT4001.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

            Try
                ' The stored value must convert to an Integer from -1 to Items.Count - 1; anything
                ' else throws, the empty Catch swallows it, and the combo keeps its previous
                ' selection. Each combo has its own Try, so one bad index doesn't block the
                ' others.
                UcABT4001.qcmbBxReport.SelectedIndex = Preset.BulkTagsValue("Report", "")
            Catch ex As Exception

            End Try

            Try
                UcABT4001.qcmbBxDetail.SelectedIndex = Preset.BulkTagsValue("Detail", "")
            Catch ex As Exception

            End Try

            Try
                UcABT4001.qcmbBxSort.SelectedIndex = Preset.BulkTagsValue("Sort", "")
            Catch ex As Exception

            End Try

            Try
                UcABT4001.qcmbBxShowAc.SelectedIndex = Preset.BulkTagsValue("ShowAc", "")
            Catch ex As Exception

            End Try

            Try
                ' The three dates share one Try, so order matters: if the control date can't
                ' convert to a Date, the start and end dates are skipped too and all three keep
                ' their old values.
                UcABT4001.qdtpControlDate.Value = Preset.BulkTagsValue("CtrlDate", "")
                UcABT4001.qdtpStartDate.Value = Preset.BulkTagsValue("StrtDate", "")
                UcABT4001.qdtpEndDate.Value = Preset.BulkTagsValue("EndDate", "")
            Catch ex As Exception

            End Try

            Try
                ' These Boolean assignments also stop at the first failure. If the two radio
                ' buttons share a container with AutoCheck on, setting the later one to True
                ' clears the earlier one.
                UcABT4001.qchckBxTerm.Checked = Preset.BulkTagsValue("ChkTerm", "")
                UcABT4001.qrdBttnL.Checked = Preset.BulkTagsValue("ChkBttnL", "")
                UcABT4001.qrdBttnA.Checked = Preset.BulkTagsValue("ChkBttnA", "")
            Catch ex As Exception

            End Try

            Try
                UcABT4001.qcmbBxMonthL.SelectedIndex = Preset.BulkTagsValue("MonthL", "")
            Catch ex As Exception

            End Try

            Try
                UcABT4001.qcmbBxRollCode.SelectedIndex = Preset.BulkTagsValue("RollCode", "")
            Catch ex As Exception

            End Try

            ' The twenty boxes take keys Bx0 to Bx19 in order; one failure here ends the method
            ' before the include/exclude options, MonthA and SdlCode are restored.
            UcABT4001.qtxtBx0.Text = Preset.BulkTagsValue("Bx0", "")
            UcABT4001.qtxtBx1.Text = Preset.BulkTagsValue("Bx1", "")
            UcABT4001.qtxtBx2.Text = Preset.BulkTagsValue("Bx2", "")
            UcABT4001.qtxtBx3.Text = Preset.BulkTagsValue("Bx3", "")
            UcABT4001.qtxtBx4.Text = Preset.BulkTagsValue("Bx4", "")
            UcABT4001.qtxtBx5.Text = Preset.BulkTagsValue("Bx5", "")
            UcABT4001.qtxtBx6.Text = Preset.BulkTagsValue("Bx6", "")
            UcABT4001.qtxtBx7.Text = Preset.BulkTagsValue("Bx7", "")
            UcABT4001.qtxtBx8.Text = Preset.BulkTagsValue("Bx8", "")
            UcABT4001.qtxtBx9.Text = Preset.BulkTagsValue("Bx9", "")
            UcABT4001.qtxtBx10.Text = Preset.BulkTagsValue("Bx10", "")
            UcABT4001.qtxtBx11.Text = Preset.BulkTagsValue("Bx11", "")
            UcABT4001.qtxtBx12.Text = Preset.BulkTagsValue("Bx12", "")
            UcABT4001.qtxtBx13.Text = Preset.BulkTagsValue("Bx13", "")
            UcABT4001.qtxtBx14.Text = Preset.BulkTagsValue("Bx14", "")
            UcABT4001.qtxtBx15.Text = Preset.BulkTagsValue("Bx15", "")
            UcABT4001.qtxtBx16.Text = Preset.BulkTagsValue("Bx16", "")
            UcABT4001.qtxtBx17.Text = Preset.BulkTagsValue("Bx17", "")
            UcABT4001.qtxtBx18.Text = Preset.BulkTagsValue("Bx18", "")
            UcABT4001.qtxtBx19.Text = Preset.BulkTagsValue("Bx19", "")

            Try
                ' This uses the same one-Try pattern: a ChkIncl value that won't convert to
                ' Boolean also skips ChkExcl and ChkAll.
                UcABT4001.qrdBttnInclude.Checked = Preset.BulkTagsValue("ChkIncl", "")
                UcABT4001.qrdBttnExclude.Checked = Preset.BulkTagsValue("ChkExcl", "")
                UcABT4001.qrdBttnAll.Checked = Preset.BulkTagsValue("ChkAll", "")
            Catch ex As Exception

            End Try


            Try
                UcABT4001.qcmbBxMonthA.SelectedIndex = Preset.BulkTagsValue("MonthA", "")
            Catch ex As Exception

            End Try

            Try
                ' This is the last step for this panel, and its failure is swallowed like the
                ' other index assignments.
                UcABT4001.qcmbBxSdlCode.SelectedIndex = Preset.BulkTagsValue("SdlCode", "")
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills the ABT500 panel from its saved tags. Unlike RetrieveAbt400, it reaches the controls
    ''' through a With block and selects most combo entries by SelectedValue rather than by index.
    ''' </summary>
    Private Sub RetrieveABT500()

        With ABT500

            If Preset.GetBulkTags(PresetSystem, "ABT500", "00", "0001") Then

                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                Try
                    ' A bad DateFrom skips DateTo as well, since both share this Try.
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo", "")
                Catch ex As Exception

                End Try

                Try
                    .qchkIncludeTerm.Checked = Preset.BulkTagsValue("InclTerm", "")
                Catch ex As Exception

                End Try

                ' SelectedValue assignments are not guarded, so an exception from this combo ends
                ' the method before the leave-group boxes are filled.
                .qcmbLGInclude.SelectedValue = Preset.BulkTagsValue("LGIncl", "")

                ' Keys LG1 to LG20 map one-to-one onto the twenty leave-group boxes, filled in
                ' order.
                .qtxtLeaveGrp1.Text = Preset.BulkTagsValue("LG1", "")
                .qtxtLeaveGrp2.Text = Preset.BulkTagsValue("LG2", "")
                .qtxtLeaveGrp3.Text = Preset.BulkTagsValue("LG3", "")
                .qtxtLeaveGrp4.Text = Preset.BulkTagsValue("LG4", "")
                .qtxtLeaveGrp5.Text = Preset.BulkTagsValue("LG5", "")
                .qtxtLeaveGrp6.Text = Preset.BulkTagsValue("LG6", "")
                .qtxtLeaveGrp7.Text = Preset.BulkTagsValue("LG7", "")
                .qtxtLeaveGrp8.Text = Preset.BulkTagsValue("LG8", "")
                .qtxtLeaveGrp9.Text = Preset.BulkTagsValue("LG9", "")
                .qtxtLeaveGrp10.Text = Preset.BulkTagsValue("LG10", "")
                .qtxtLeaveGrp11.Text = Preset.BulkTagsValue("LG11", "")
                .qtxtLeaveGrp12.Text = Preset.BulkTagsValue("LG12", "")
                .qtxtLeaveGrp13.Text = Preset.BulkTagsValue("LG13", "")
                .qtxtLeaveGrp14.Text = Preset.BulkTagsValue("LG14", "")
                .qtxtLeaveGrp15.Text = Preset.BulkTagsValue("LG15", "")
                .qtxtLeaveGrp16.Text = Preset.BulkTagsValue("LG16", "")
                .qtxtLeaveGrp17.Text = Preset.BulkTagsValue("LG17", "")
                .qtxtLeaveGrp18.Text = Preset.BulkTagsValue("LG18", "")
                .qtxtLeaveGrp19.Text = Preset.BulkTagsValue("LG19", "")
                .qtxtLeaveGrp20.Text = Preset.BulkTagsValue("LG20", "")

                ' The AR list follows the same unguarded pattern: ARIncl sets the combo, then AR1
                ' to AR20 fill the boxes in order.
                .qcmbARInclude.SelectedValue = Preset.BulkTagsValue("ARIncl", "")

                .qtxtAR1.Text = Preset.BulkTagsValue("AR1", "")
                .qtxtAR2.Text = Preset.BulkTagsValue("AR2", "")
                .qtxtAR3.Text = Preset.BulkTagsValue("AR3", "")
                .qtxtAR4.Text = Preset.BulkTagsValue("AR4", "")
                .qtxtAR5.Text = Preset.BulkTagsValue("AR5", "")
                .qtxtAR6.Text = Preset.BulkTagsValue("AR6", "")
                .qtxtAR7.Text = Preset.BulkTagsValue("AR7", "")
                .qtxtAR8.Text = Preset.BulkTagsValue("AR8", "")
                .qtxtAR9.Text = Preset.BulkTagsValue("AR9", "")
                .qtxtAR10.Text = Preset.BulkTagsValue("AR10", "")
                .qtxtAR11.Text = Preset.BulkTagsValue("AR11", "")
                .qtxtAR12.Text = Preset.BulkTagsValue("AR12", "")
                .qtxtAR13.Text = Preset.BulkTagsValue("AR13", "")
                .qtxtAR14.Text = Preset.BulkTagsValue("AR14", "")
                .qtxtAR15.Text = Preset.BulkTagsValue("AR15", "")
                .qtxtAR16.Text = Preset.BulkTagsValue("AR16", "")
                .qtxtAR17.Text = Preset.BulkTagsValue("AR17", "")
                .qtxtAR18.Text = Preset.BulkTagsValue("AR18", "")
                .qtxtAR19.Text = Preset.BulkTagsValue("AR19", "")
                .qtxtAR20.Text = Preset.BulkTagsValue("AR20", "")

                ' Report and sort are chosen by value, not by position, and any exception here
                ' also skips the orphan, moved and SSN mask settings.
                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Report", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")

                Try
                    ' A failure converting InclOrph also skips InclMove, which keeps its earlier
                    ' state.
                    .qchkOrphanInclude.Checked = Preset.BulkTagsValue("InclOrph", "")
                    .qchkMovedInclude.Checked = Preset.BulkTagsValue("InclMove", "")
                Catch ex As Exception

                End Try

                Try
                    ' The SSN mask may be stored either as an index or as the item itself. A value
                    ' that converts to an in-range Integer selects by position; anything else
                    ' throws and lands in the Catch, which looks up the same stored value as an
                    ' item. For example, a non-numeric value goes straight to SelectedItem, and an
                    ' index past the end is also retried as an item.
                    .qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask", "")
                Catch ex As Exception
                    ' Unlike the other Catch blocks this one does work, and it has no Try of its
                    ' own, so an exception raised here leaves the method.
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask", "")
                End Try

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the ABT600 panel with the title, report and sort by SelectedValue, then ten
    ''' leave-group boxes; nothing is in a Try, so the first exception stops the rest.
    ''' </summary>
    Private Sub RetrieveABT600()

        With ABT600

            If Preset.GetBulkTags(PresetSystem, "ABT600", "00", "0001") Then

                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Report", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")

                .qtxtLeaveGrp1.Text = Preset.BulkTagsValue("LG1", "")
                .qtxtLeaveGrp2.Text = Preset.BulkTagsValue("LG2", "")
                .qtxtLeaveGrp3.Text = Preset.BulkTagsValue("LG3", "")
                .qtxtLeaveGrp4.Text = Preset.BulkTagsValue("LG4", "")
                .qtxtLeaveGrp5.Text = Preset.BulkTagsValue("LG5", "")
                .qtxtLeaveGrp6.Text = Preset.BulkTagsValue("LG6", "")
                .qtxtLeaveGrp7.Text = Preset.BulkTagsValue("LG7", "")
                .qtxtLeaveGrp8.Text = Preset.BulkTagsValue("LG8", "")
                .qtxtLeaveGrp9.Text = Preset.BulkTagsValue("LG9", "")
                .qtxtLeaveGrp10.Text = Preset.BulkTagsValue("LG10", "")


            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the ABT650 panel using the ABT600 pattern, with ten history boxes read after the leave
    ''' groups; none of it is guarded.
    ''' </summary>
    Private Sub RetrieveABT650()

        With ABT650

            If Preset.GetBulkTags(PresetSystem, "ABT650", "00", "0001") Then

                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Report", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")

                .qtxtLeaveGrp1.Text = Preset.BulkTagsValue("LG1", "")
                .qtxtLeaveGrp2.Text = Preset.BulkTagsValue("LG2", "")
                .qtxtLeaveGrp3.Text = Preset.BulkTagsValue("LG3", "")
                .qtxtLeaveGrp4.Text = Preset.BulkTagsValue("LG4", "")
                .qtxtLeaveGrp5.Text = Preset.BulkTagsValue("LG5", "")
                .qtxtLeaveGrp6.Text = Preset.BulkTagsValue("LG6", "")
                .qtxtLeaveGrp7.Text = Preset.BulkTagsValue("LG7", "")
                .qtxtLeaveGrp8.Text = Preset.BulkTagsValue("LG8", "")
                .qtxtLeaveGrp9.Text = Preset.BulkTagsValue("LG9", "")
                .qtxtLeaveGrp10.Text = Preset.BulkTagsValue("LG10", "")

                ' Keys Hist1 to Hist10 map one-to-one onto the ten history boxes.
                .qtxtHistory1.Text = Preset.BulkTagsValue("Hist1", "")
                .qtxtHistory2.Text = Preset.BulkTagsValue("Hist2", "")
                .qtxtHistory3.Text = Preset.BulkTagsValue("Hist3", "")
                .qtxtHistory4.Text = Preset.BulkTagsValue("Hist4", "")
                .qtxtHistory5.Text = Preset.BulkTagsValue("Hist5", "")
                .qtxtHistory6.Text = Preset.BulkTagsValue("Hist6", "")
                .qtxtHistory7.Text = Preset.BulkTagsValue("Hist7", "")
                .qtxtHistory8.Text = Preset.BulkTagsValue("Hist8", "")
                .qtxtHistory9.Text = Preset.BulkTagsValue("Hist9", "")
                .qtxtHistory10.Text = Preset.BulkTagsValue("Hist10", "")

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the ABT660 panel with the title, report and sort, then a date range; only the dates
    ''' are guarded.
    ''' </summary>
    Private Sub RetrieveABT660()

        With ABT660

            If Preset.GetBulkTags(PresetSystem, "ABT660", "00", "0001") Then

                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Report", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")

                Try
                    ' If DateFrom fails, DateTo is skipped and keeps its earlier value.
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo", "")
                Catch ex As Exception

                End Try

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the ABT930 panel, which has four dates and a leave-group list but writes its title
    ''' last.
    ''' </summary>
    Private Sub RetrieveABT930()

        With ABT930

            If Preset.GetBulkTags(PresetSystem, "ABT930", "00", "0001") Then

                Try
                    ' All four dates share one Try, so a bad value stops at that date. For
                    ' example, if DateEnd fails, the start date is already set but the control and
                    ' bonus dates stay as they were.
                    .qdateStart.Value = Preset.BulkTagsValue("DateStrt", "")
                    .qdateEnd.Value = Preset.BulkTagsValue("DateEnd", "")
                    .qdateControl.Value = Preset.BulkTagsValue("DateCtrl", "")
                    .qdateBonus.Value = Preset.BulkTagsValue("DateBns", "")
                Catch ex As Exception

                End Try

                Try
                    .qchkIncludeTerm.Checked = Preset.BulkTagsValue("InclTerm", "")
                Catch ex As Exception

                End Try

                ' The include/exclude combo here reads the key InclExcl rather than LGIncl as in
                ' RetrieveABT500.
                .qcmbLGInclude.SelectedValue = Preset.BulkTagsValue("InclExcl", "")
                .qtxtLeaveGrp1.Text = Preset.BulkTagsValue("LG1", "")
                .qtxtLeaveGrp2.Text = Preset.BulkTagsValue("LG2", "")
                .qtxtLeaveGrp3.Text = Preset.BulkTagsValue("LG3", "")
                .qtxtLeaveGrp4.Text = Preset.BulkTagsValue("LG4", "")
                .qtxtLeaveGrp5.Text = Preset.BulkTagsValue("LG5", "")
                .qtxtLeaveGrp6.Text = Preset.BulkTagsValue("LG6", "")
                .qtxtLeaveGrp7.Text = Preset.BulkTagsValue("LG7", "")
                .qtxtLeaveGrp8.Text = Preset.BulkTagsValue("LG8", "")
                .qtxtLeaveGrp9.Text = Preset.BulkTagsValue("LG9", "")
                .qtxtLeaveGrp10.Text = Preset.BulkTagsValue("LG10", "")
                .qtxtLeaveGrp11.Text = Preset.BulkTagsValue("LG11", "")
                .qtxtLeaveGrp12.Text = Preset.BulkTagsValue("LG12", "")
                .qtxtLeaveGrp13.Text = Preset.BulkTagsValue("LG13", "")
                .qtxtLeaveGrp14.Text = Preset.BulkTagsValue("LG14", "")
                .qtxtLeaveGrp15.Text = Preset.BulkTagsValue("LG15", "")
                .qtxtLeaveGrp16.Text = Preset.BulkTagsValue("LG16", "")
                .qtxtLeaveGrp17.Text = Preset.BulkTagsValue("LG17", "")
                .qtxtLeaveGrp18.Text = Preset.BulkTagsValue("LG18", "")
                .qtxtLeaveGrp19.Text = Preset.BulkTagsValue("LG19", "")
                .qtxtLeaveGrp20.Text = Preset.BulkTagsValue("LG20", "")

                .qcmbBxReport.SelectedValue = Preset.BulkTagsValue("Report", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")
                ' Because the title comes last, any unguarded failure above leaves the title box
                ' unfilled.
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

            End If

        End With

    End Sub

#End Region

End Class
