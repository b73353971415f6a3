' Saves the current settings of each report panel as a named preset. Each SaveXxx method reads the
' controls of one panel inside a With block and passes each value to the shared Preset object
' through AddBulkTagValue under a short tag name. It then calls SaveBulkTags once with
' PresetSystem, a report key and the fixed "00" and "0001" arguments. Every value is passed as a
' string: text boxes as typed, check boxes as True or False, dates through ToString, and combos
' through SelectedValue or SelectedIndex. Multi-field user controls return string arrays from
' GetValues(True), and the leading entries of each array become numbered tags.
Imports QSSNETShared.Singles
Imports QSSNETBase.Base

Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects the ABT500 panel's settings: title, date range, the terminated flag, an include
    ''' mode followed by twenty leave-group boxes, a second include mode with twenty AR boxes,
    ''' report, sort, two inclusion flags and the SSN mask. Every tag is added unconditionally, so
    ''' blank boxes are passed as well and the preset gets the full LG1-LG20 and AR1-AR20 sets.
    ''' </summary>
    Private Sub SaveABT500()

        With ABT500
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("InclTerm", .qchkIncludeTerm.Checked.ToString(), False)
            ' The include combo must have a selection: if SelectedValue is Nothing, ToString
            ' throws, and SaveBulkTags is never reached.
            Preset.AddBulkTagValue("LGIncl", .qcmbLGInclude.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("LG1", .qtxtLeaveGrp1.Text, False)
            Preset.AddBulkTagValue("LG2", .qtxtLeaveGrp2.Text, False)
            Preset.AddBulkTagValue("LG3", .qtxtLeaveGrp3.Text, False)
            Preset.AddBulkTagValue("LG4", .qtxtLeaveGrp4.Text, False)
            Preset.AddBulkTagValue("LG5", .qtxtLeaveGrp5.Text, False)
            Preset.AddBulkTagValue("LG6", .qtxtLeaveGrp6.Text, False)
            Preset.AddBulkTagValue("LG7", .qtxtLeaveGrp7.Text, False)
            Preset.AddBulkTagValue("LG8", .qtxtLeaveGrp8.Text, False)
            Preset.AddBulkTagValue("LG9", .qtxtLeaveGrp9.Text, False)
            Preset.AddBulkTagValue("LG10", .qtxtLeaveGrp10.Text, False)
            Preset.AddBulkTagValue("LG11", .qtxtLeaveGrp11.Text, False)
            Preset.AddBulkTagValue("LG12", .qtxtLeaveGrp12.Text, False)
            Preset.AddBulkTagValue("LG13", .qtxtLeaveGrp13.Text, False)
            Preset.AddBulkTagValue("LG14", .qtxtLeaveGrp14.Text, False)
            Preset.AddBulkTagValue("LG15", .qtxtLeaveGrp15.Text, False)
            Preset.AddBulkTagValue("LG16", .qtxtLeaveGrp16.Text, False)
            Preset.AddBulkTagValue("LG17", .qtxtLeaveGrp17.Text, False)
            Preset.AddBulkTagValue("LG18", .qtxtLeaveGrp18.Text, False)
            Preset.AddBulkTagValue("LG19", .qtxtLeaveGrp19.Text, False)
            Preset.AddBulkTagValue("LG20", .qtxtLeaveGrp20.Text, False)
            Preset.AddBulkTagValue("ARIncl", .qcmbARInclude.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("AR1", .qtxtAR1.Text, False)
            Preset.AddBulkTagValue("AR2", .qtxtAR2.Text, False)
            Preset.AddBulkTagValue("AR3", .qtxtAR3.Text, False)
            Preset.AddBulkTagValue("AR4", .qtxtAR4.Text, False)
            Preset.AddBulkTagValue("AR5", .qtxtAR5.Text, False)
            Preset.AddBulkTagValue("AR6", .qtxtAR6.Text, False)
            Preset.AddBulkTagValue("AR7", .qtxtAR7.Text, False)
            Preset.AddBulkTagValue("AR8", .qtxtAR8.Text, False)
            Preset.AddBulkTagValue("AR9", .qtxtAR9.Text, False)
            Preset.AddBulkTagValue("AR10", .qtxtAR10.Text, False)
            Preset.AddBulkTagValue("AR11", .qtxtAR11.Text, False)
            Preset.AddBulkTagValue("AR12", .qtxtAR12.Text, False)
            Preset.AddBulkTagValue("AR13", .qtxtAR13.Text, False)
            Preset.AddBulkTagValue("AR14", .qtxtAR14.Text, False)
            Preset.AddBulkTagValue("AR15", .qtxtAR15.Text, False)
            Preset.AddBulkTagValue("AR16", .qtxtAR16.Text, False)
            Preset.AddBulkTagValue("AR17", .qtxtAR17.Text, False)
            Preset.AddBulkTagValue("AR18", .qtxtAR18.Text, False)
            Preset.AddBulkTagValue("AR19", .qtxtAR19.Text, False)
            Preset.AddBulkTagValue("AR20", .qtxtAR20.Text, False)
            Preset.AddBulkTagValue("Report", .qcmbBxReport.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString(), False)
            ' Checked.ToString yields the Boolean text, so a ticked box is stored as "True" and a
            ' clear one as "False".
            Preset.AddBulkTagValue("InclOrph", .qchkOrphanInclude.Checked.ToString, False)
            Preset.AddBulkTagValue("InclMove", .qchkMovedInclude.Checked.ToString, False)
            ' Stores the item's position rather than its value. For example, the third item saves
            ' "2", and no selection saves "-1". ABT998 saves its mask through SelectedValue
            ' instead, so the two presets hold different kinds of data under the same tag name.
            Preset.AddBulkTagValue("SSNMask", CStr(.qcmbBxSsnMask.SelectedIndex.ToString), False)
        End With

        ' Called only after all of the tags above have been added. The literal "ABT500" is the
        ' only argument that differs from the other reports' save calls.
        Preset.SaveBulkTags(PresetSystem, "ABT500", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the ABT600 panel's title, report and sort choices plus ten leave-group boxes, with
    ''' no dates or flags.
    ''' </summary>
    Private Sub SaveABT600()

        With ABT600
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Report", .qcmbBxReport.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("LG1", CStr(.qtxtLeaveGrp1.Text), False)
            Preset.AddBulkTagValue("LG2", CStr(.qtxtLeaveGrp2.Text), False)
            Preset.AddBulkTagValue("LG3", CStr(.qtxtLeaveGrp3.Text), False)
            Preset.AddBulkTagValue("LG4", CStr(.qtxtLeaveGrp4.Text), False)
            Preset.AddBulkTagValue("LG5", CStr(.qtxtLeaveGrp5.Text), False)
            Preset.AddBulkTagValue("LG6", CStr(.qtxtLeaveGrp6.Text), False)
            Preset.AddBulkTagValue("LG7", CStr(.qtxtLeaveGrp7.Text), False)
            Preset.AddBulkTagValue("LG8", CStr(.qtxtLeaveGrp8.Text), False)
            Preset.AddBulkTagValue("LG9", CStr(.qtxtLeaveGrp9.Text), False)
            Preset.AddBulkTagValue("LG10", CStr(.qtxtLeaveGrp10.Text), False)
        End With

        Preset.SaveBulkTags(PresetSystem, "ABT600", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the same tags as ABT600 (title, report, sort and LG1-LG10), plus ten history boxes
    ''' saved as Hist1 to Hist10.
    ''' </summary>
    Private Sub SaveABT650()

        With ABT650
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Report", .qcmbBxReport.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("LG1", CStr(.qtxtLeaveGrp1.Text), False)
            Preset.AddBulkTagValue("LG2", CStr(.qtxtLeaveGrp2.Text), False)
            Preset.AddBulkTagValue("LG3", CStr(.qtxtLeaveGrp3.Text), False)
            Preset.AddBulkTagValue("LG4", CStr(.qtxtLeaveGrp4.Text), False)
            Preset.AddBulkTagValue("LG5", CStr(.qtxtLeaveGrp5.Text), False)
            Preset.AddBulkTagValue("LG6", CStr(.qtxtLeaveGrp6.Text), False)
            Preset.AddBulkTagValue("LG7", CStr(.qtxtLeaveGrp7.Text), False)
            Preset.AddBulkTagValue("LG8", CStr(.qtxtLeaveGrp8.Text), False)
            Preset.AddBulkTagValue("LG9", CStr(.qtxtLeaveGrp9.Text), False)
            Preset.AddBulkTagValue("LG10", CStr(.qtxtLeaveGrp10.Text), False)
            Preset.AddBulkTagValue("Hist1", CStr(.qtxtHistory1.Text), False)
            Preset.AddBulkTagValue("Hist2", CStr(.qtxtHistory2.Text), False)
            Preset.AddBulkTagValue("Hist3", CStr(.qtxtHistory3.Text), False)
            Preset.AddBulkTagValue("Hist4", CStr(.qtxtHistory4.Text), False)
            Preset.AddBulkTagValue("Hist5", CStr(.qtxtHistory5.Text), False)
            Preset.AddBulkTagValue("Hist6", CStr(.qtxtHistory6.Text), False)
            Preset.AddBulkTagValue("Hist7", CStr(.qtxtHistory7.Text), False)
            Preset.AddBulkTagValue("Hist8", CStr(.qtxtHistory8.Text), False)
            Preset.AddBulkTagValue("Hist9", CStr(.qtxtHistory9.Text), False)
            Preset.AddBulkTagValue("Hist10", CStr(.qtxtHistory10.Text), False)
        End With
        Preset.SaveBulkTags(PresetSystem, "ABT650", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the ABT660 panel's title, report and sort, plus a from/to date range under the same
    ''' DateFrom and DateTo tag names that ABT500 uses.
    ''' </summary>
    Private Sub SaveABT660()

        With ABT660
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Report", .qcmbBxReport.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString(), False)

            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString(), False)
        End With

        Preset.SaveBulkTags(PresetSystem, "ABT660", "00", "0001")
    End Sub


    ''' <summary>
    ''' Collects the ABT930 panel's four dates, the terminated flag, the include mode and twenty
    ''' leave groups, with report, sort and title added last. The order of the adds does not change
    ''' the tag names, which are what identify each value.
    ''' </summary>
    Private Sub SaveABT930()

        With ABT930
            Preset.AddBulkTagValue("DateStrt", .qdateStart.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateEnd", .qdateEnd.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateCtrl", .qdateControl.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateBns", .qdateBonus.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("InclTerm", .qchkIncludeTerm.Checked.ToString(), False)
            ' This report stores its leave-group include mode under "InclExcl", not the "LGIncl"
            ' name that ABT500 uses for a similarly named combo.
            Preset.AddBulkTagValue("InclExcl", .qcmbLGInclude.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("LG1", CStr(.qtxtLeaveGrp1.Text), False)
            Preset.AddBulkTagValue("LG2", CStr(.qtxtLeaveGrp2.Text), False)
            Preset.AddBulkTagValue("LG3", CStr(.qtxtLeaveGrp3.Text), False)
            Preset.AddBulkTagValue("LG4", CStr(.qtxtLeaveGrp4.Text), False)
            Preset.AddBulkTagValue("LG5", CStr(.qtxtLeaveGrp5.Text), False)
            Preset.AddBulkTagValue("LG6", CStr(.qtxtLeaveGrp6.Text), False)
            Preset.AddBulkTagValue("LG7", CStr(.qtxtLeaveGrp7.Text), False)
            Preset.AddBulkTagValue("LG8", CStr(.qtxtLeaveGrp8.Text), False)
            Preset.AddBulkTagValue("LG9", CStr(.qtxtLeaveGrp9.Text), False)
            Preset.AddBulkTagValue("LG10", CStr(.qtxtLeaveGrp10.Text), False)
            Preset.AddBulkTagValue("LG11", CStr(.qtxtLeaveGrp11.Text), False)
            Preset.AddBulkTagValue("LG12", CStr(.qtxtLeaveGrp12.Text), False)
            Preset.AddBulkTagValue("LG13", CStr(.qtxtLeaveGrp13.Text), False)
            Preset.AddBulkTagValue("LG14", CStr(.qtxtLeaveGrp14.Text), False)
            Preset.AddBulkTagValue("LG15", CStr(.qtxtLeaveGrp15.Text), False)
            Preset.AddBulkTagValue("LG16", CStr(.qtxtLeaveGrp16.Text), False)
            Preset.AddBulkTagValue("LG17", CStr(.qtxtLeaveGrp17.Text), False)
            Preset.AddBulkTagValue("LG18", CStr(.qtxtLeaveGrp18.Text), False)
            Preset.AddBulkTagValue("LG19", CStr(.qtxtLeaveGrp19.Text), False)
            Preset.AddBulkTagValue("LG20", CStr(.qtxtLeaveGrp20.Text), False)
            Preset.AddBulkTagValue("Report", .qcmbBxReport.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
        End With

        Preset.SaveBulkTags(PresetSystem, "ABT930", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the ABT998 panel's cutoff date, title, update choice (saved under the "Report"
    ''' tag), SSN mask, district and one leave-group value.
    ''' </summary>
    Private Sub SaveABT998()

        With ABT998
            Preset.AddBulkTagValue("CutODate", .qdateCutoff.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Report", .qcmbUpdate.SelectedValue.ToString(), False)
            ' Here the mask is stored by SelectedValue, so nothing is selected means ToString on
            ' Nothing throws before the save.
            Preset.AddBulkTagValue("SSNMask", .cboSSNMask.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("District", .qcmbDistrict.SelectedValue.ToString(), False)
            ' The array created here is replaced by whatever GetValues returns on the next line,
            ' so that returned array alone decides which entries exist.
            Dim sn() As String = New String(10) {}
            sn = .UcMFLeaveGroup1.GetValues(True)
            ' Only the first entry of the control's values is saved. For example, if GetValues
            ' returns {"A", "B"}, only "A" is stored as LG1.
            Preset.AddBulkTagValue("LG1", sn(0).ToString, False)
            ' Unlike the other methods, this one takes the report key from selTree in upper case,
            ' so the preset is filed under whatever tree item is current (for example "abt998"
            ' becomes "ABT998"). selTree must not be Nothing when this runs.
            Preset.SaveBulkTags(PresetSystem, selTree.ToUpper(), "00", "0001")
        End With

    End Sub

    ''' <summary>
    ''' Collects the JH0100 panel: title, format, sort, inactive option, year range, date range, a
    ''' check box stored as "Zero" and ten SSN boxes. It then reads seven multi-field controls and
    ''' writes ten numbered tags from each, so the loops alone add seventy tags.
    ''' </summary>
    Private Sub SaveJH0100()

        With JH0100
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Format", .qcmbFormat.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOrder.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Inactive", .qcmbInactive.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("YearFrom", CStr(.qtxtFromYear.Text), False)
            Preset.AddBulkTagValue("YearTo", CStr(.qtxtToYear.Text), False)
            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("Zero", .qchkInclTerm.Checked.ToString, False)
            Preset.AddBulkTagValue("SSN1", CStr(.qtxtSSN1.Text), False)
            Preset.AddBulkTagValue("SSN2", CStr(.qtxtSSN2.Text), False)
            Preset.AddBulkTagValue("SSN3", CStr(.qtxtSSN3.Text), False)
            Preset.AddBulkTagValue("SSN4", CStr(.qtxtSSN4.Text), False)
            Preset.AddBulkTagValue("SSN5", CStr(.qtxtSSN5.Text), False)
            Preset.AddBulkTagValue("SSN6", CStr(.qtxtSSN6.Text), False)
            Preset.AddBulkTagValue("SSN7", CStr(.qtxtSSN7.Text), False)
            Preset.AddBulkTagValue("SSN8", CStr(.qtxtSSN8.Text), False)
            Preset.AddBulkTagValue("SSN9", CStr(.qtxtSSN9.Text), False)
            Preset.AddBulkTagValue("SSN10", CStr(.qtxtSSN10.Text), False)

            ' sn and i are reused for every control below. Each GetValues call replaces the whole
            ' array, so no values carry over from one control to the next.
            Dim sn() As String = New String(10) {}
            Dim i As Integer

            sn = .UcMFPositions1.GetValues(True)
            ' Index i runs 0 to 9 while the tag suffix is i + 1, so entry 0 becomes Pos1 and entry
            ' 9 becomes Pos10. GetValues must return at least ten entries, none of them Nothing. A
            ' shorter array throws partway through, after some tags are already added and before
            ' SaveBulkTags runs.
            For i = 0 To 9
                Preset.AddBulkTagValue("Pos" & (i + 1).ToString, sn(i).ToString, False)
            Next

            sn = .UcMFBargainingUnit1.GetValues(True)
            ' Same ten-entry rule, producing BU1 to BU10 from the bargaining unit control.
            For i = 0 To 9
                Preset.AddBulkTagValue("BU" & (i + 1).ToString, sn(i).ToString, False)
            Next

            ' Same ten-entry rule, producing JCat1 to JCat10.
            sn = .UcMFJobCategory1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("JCat" & (i + 1).ToString, sn(i).ToString, False)
            Next

            ' Same ten-entry rule, producing JCode1 to JCode10.
            sn = .UcMFJobCode1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("JCode" & (i + 1).ToString, sn(i).ToString, False)
            Next

            ' Same ten-entry rule, producing WL1 to WL10.
            sn = .UcMFWorkLocation1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("WL" & (i + 1).ToString, sn(i).ToString, False)
            Next

            ' Same ten-entry rule, producing PayGrp1 to PayGrp10.
            sn = .UcMFPayGroup1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("PayGrp" & (i + 1).ToString, sn(i).ToString, False)
            Next

            ' Same ten-entry rule, producing CtlGrp1 to CtlGrp10.
            sn = .UcMFControlGroup1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("CtlGrp" & (i + 1).ToString, sn(i).ToString, False)
            Next

        End With

        Preset.SaveBulkTags(PresetSystem, "JH0100", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the JH0200 panel's title, sort field and order, five format values, size, type,
    ''' five Add and five Change boxes, and separate date ranges for additions and for changes.
    ''' </summary>
    Private Sub SaveJH0200()

        With JH0200
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("SortOn", .qcmbSortOn.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("SortOrd", .qcmbSortOrder.SelectedValue.ToString(), False)
            Dim sn() As String = New String(10) {}
            Dim i As Integer
            sn = .UcMFFormat1.GetValues(True)
            ' Only indexes 0 to 4 are read here, giving Format1 to Format5, so the format control
            ' needs just five non-null entries.
            For i = 0 To 4
                Preset.AddBulkTagValue("Format" & (i + 1).ToString, sn(i).ToString, False)
            Next
            Preset.AddBulkTagValue("Size", .qddSize.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Type", .qcmbType.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Add1", CStr(.qtxtAdd1.Text), False)
            Preset.AddBulkTagValue("Add2", CStr(.qtxtAdd2.Text), False)
            Preset.AddBulkTagValue("Add3", CStr(.qtxtAdd3.Text), False)
            Preset.AddBulkTagValue("Add4", CStr(.qtxtAdd4.Text), False)
            Preset.AddBulkTagValue("Add5", CStr(.qtxtAdd5.Text), False)
            Preset.AddBulkTagValue("Change1", CStr(.qtxtChange1.Text), False)
            Preset.AddBulkTagValue("Change2", CStr(.qtxtChange2.Text), False)
            Preset.AddBulkTagValue("Change3", CStr(.qtxtChange3.Text), False)
            Preset.AddBulkTagValue("Change4", CStr(.qtxtChange4.Text), False)
            Preset.AddBulkTagValue("Change5", CStr(.qtxtChange5.Text), False)
            ' The date pickers for additions use the generic DateFrom and DateTo controls but are
            ' saved as AddFrom and AddTo, while the change range gets its own ChngFrom and ChngTo
            ' tags.
            Preset.AddBulkTagValue("AddFrom", .qdateDateFrom.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("AddTo", .qdateDateTo.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("ChngFrom", .qdateChangeFrom.DateOnScreen.ToString(), False)
            Preset.AddBulkTagValue("ChngTo", .qdateChangeTo.DateOnScreen.ToString(), False)

        End With

        Preset.SaveBulkTags(PresetSystem, "JH0200", "00", "0001")
    End Sub

    ''' <summary>
    ''' Collects the JH0900 panel's title, fiscal year, load type, print-detail flag, SSN mask,
    ''' twenty SSN boxes, and ten entries each from the pay group and control group controls.
    ''' </summary>
    Private Sub SaveJH0900()

        With JH0900
            Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
            Preset.AddBulkTagValue("Year", CStr(.qtxtFiscalYear.Text), False)
            Preset.AddBulkTagValue("LoadType", .qcmbLoadType.SelectedValue.ToString(), False)
            Preset.AddBulkTagValue("Print", .qchkPrintDetail.Checked.ToString, False)
            ' Like ABT500, this stores the mask's index as text, with "-1" when nothing is
            ' selected.
            Preset.AddBulkTagValue("SSNMask", CStr(.qcmbBxSsnMask.SelectedIndex.ToString), False)
            Preset.AddBulkTagValue("SSN1", CStr(.qtxtSSN1.Text), False)
            Preset.AddBulkTagValue("SSN2", CStr(.qtxtSSN2.Text), False)
            Preset.AddBulkTagValue("SSN3", CStr(.qtxtSSN3.Text), False)
            Preset.AddBulkTagValue("SSN4", CStr(.qtxtSSN4.Text), False)
            Preset.AddBulkTagValue("SSN5", CStr(.qtxtSSN5.Text), False)
            Preset.AddBulkTagValue("SSN6", CStr(.qtxtSSN6.Text), False)
            Preset.AddBulkTagValue("SSN7", CStr(.qtxtSSN7.Text), False)
            Preset.AddBulkTagValue("SSN8", CStr(.qtxtSSN8.Text), False)
            Preset.AddBulkTagValue("SSN9", CStr(.qtxtSSN9.Text), False)
            Preset.AddBulkTagValue("SSN10", CStr(.qtxtSSN10.Text), False)
            Preset.AddBulkTagValue("SSN11", CStr(.qtxtSSN11.Text), False)
            Preset.AddBulkTagValue("SSN12", CStr(.qtxtSSN12.Text), False)
            Preset.AddBulkTagValue("SSN13", CStr(.qtxtSSN13.Text), False)
            Preset.AddBulkTagValue("SSN14", CStr(.qtxtSSN14.Text), False)
            Preset.AddBulkTagValue("SSN15", CStr(.qtxtSSN15.Text), False)
            Preset.AddBulkTagValue("SSN16", CStr(.qtxtSSN16.Text), False)
            Preset.AddBulkTagValue("SSN17", CStr(.qtxtSSN17.Text), False)
            Preset.AddBulkTagValue("SSN18", CStr(.qtxtSSN18.Text), False)
            Preset.AddBulkTagValue("SSN19", CStr(.qtxtSSN19.Text), False)
            Preset.AddBulkTagValue("SSN20", CStr(.qtxtSSN20.Text), False)

            Dim sn() As String = New String(10) {}
            Dim i As Integer

            ' Ten entries are required, producing PayGrp1 to PayGrp10 as in JH0100.
            sn = .UcMFPayGroup1.GetValues(True)
            For i = 0 To 9
                Preset.AddBulkTagValue("PayGrp" & (i + 1).ToString, sn(i).ToString, False)
            Next

            sn = .UcMFControlGroup1.GetValues(True)
            For i = 0 To 9
                ' This report stores the control group values under "Ctrl1" to "Ctrl10", whereas
                ' JH0100 uses "CtlGrp" for a control with the same name. Each prefix belongs to
                ' its own report's preset.
                Preset.AddBulkTagValue("Ctrl" & (i + 1).ToString, sn(i).ToString, False)
            Next

        End With

        ' The two loops above must finish before this call for their twenty tags to be passed with
        ' the rest; an exception in either loop stops the method before the save.
        Preset.SaveBulkTags(PresetSystem, "JH0900", "00", "0001")

    End Sub

End Class
