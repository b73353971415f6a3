Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "SavePreset subs"

#Region "Payroll Registers"

#Region "Annual Pay Register Extract"

#Region "PAY830 SavePreset sub"

    ''' <summary>
    ''' Copies every option on the PAY830 control into preset tags, then saves them under report
    ''' "PAY830". No tag is guarded, so an empty selection in the district combo or in any of the
    ''' ten SSN district combos throws before SaveBulkTags is reached.
    ''' </summary>
    Sub SavePay830()

        'Analytix variables for Annual Pay Register Extract
        '----------------------------------------------------------------------'
        '  Variable Name                    Type                Default Value  '
        '----------------------------------------------------------------------'
        '   Dist                            2 character string  NULL           '
        '   Title                           40 character string NULL           '
        '   PaidFrom                        Date                NULL           '
        '   PaidTo                          Date                NULL           '
        '   EffYear                         4 character string  NULL           '
        '   EffQtr                          1 character string  NULL           '
        '   TotRules                        Integer - 1 or 2    1              '
        '   InclTerm                        Integer - 1 or 2    1              '
        '   PayCode1                        5 character string  NULL           '
        '   PayCode2                        5 character string  NULL           '
        '   PayCode3                        5 character string  NULL           '
        '   PayCode4                        5 character string  NULL           '
        '   PayCode5                        5 character string  NULL           '
        '   PayLoc1                         3 character string  NULL           '
        '   PayLoc2                         3 character string  NULL           '
        '   PayLoc3                         3 character string  NULL           '
        '   PayLoc4                         3 character string  NULL           '
        '   PayLoc5                         3 character string  NULL           '
        '   NameFrom                        10 character string NULL           '
        '   NameTo                          10 character string NULL           '
        '   SSNMask                         Integer - 1 or 2    2              '
        '   RecType                         Integer - 1 to 4    1              '
        '   CancWarr                        Integer - 1 or 2    1              '
        '   SummLvl                         Integer - 1 or 2    2              '
        '   NewPage                         Integer - 1 or 2    1              '
        '   LineDtl                         Integer - 1 or 2    1              '
        '   PosSumm                         Integer - 1 or 2    1              '
        '   DedDtl                          Integer - 1 or 2    1              '
        '   AcctDtl                         Integer - 1 or 2    1              '
        '   SSNDist1                        2 character string  NULL           '
        '   SSNDist2                        2 character string  NULL           '
        '   SSNDist3                        2 character string  NULL           '
        '   SSNDist4                        2 character string  NULL           '
        '   SSNDist5                        2 character string  NULL           '
        '   SSNDist6                        2 character string  NULL           '
        '   SSNDist7                        2 character string  NULL           '
        '   SSNDist8                        2 character string  NULL           '
        '   SSNDist9                        2 character string  NULL           '
        '   SSNDist0                        2 character string  NULL           '
        '   SSN1                            9 character string  NULL           '
        '   SSN2                            9 character string  NULL           '
        '   SSN3                            9 character string  NULL           '
        '   SSN4                            9 character string  NULL           '
        '   SSN5                            9 character string  NULL           '
        '   SSN6                            9 character string  NULL           '
        '   SSN7                            9 character string  NULL           '
        '   SSN8                            9 character string  NULL           '
        '   SSN9                            9 character string  NULL           '
        '   SSN10                           9 character string  NULL           '
        '   AddtlDt                         Integer - 1 or 2    1              '
        '----------------------------------------------------------------------'

        Preset.AddBulkTagValue("Dist", PAY830.qcmbDistrict.Items(PAY830.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
        ' The Dist tag above is the only tag in each sub added with True as the last argument.
        ' Every other tag passes False.
        Preset.AddBulkTagValue("Title", PAY830.qtxtBxRpTitle.Text, False)
        ' Both paid dates are saved from DateOnScreen whether or not they form a valid range. No
        ' check here compares PaidFrom with PaidTo.
        Preset.AddBulkTagValue("PaidFrom", PAY830.qdateDatePaidFrom.DateOnScreen.ToString, False)
        Preset.AddBulkTagValue("PaidTo", PAY830.qdateDatePaidTo.DateOnScreen.ToString, False)
        ' Text boxes are saved exactly as typed, with no trimming or length check. An empty box
        ' stores an empty string.
        Preset.AddBulkTagValue("EffYear", PAY830.qtxtEffectiveYear.Text, False)
        Preset.AddBulkTagValue("EffQtr", PAY830.qtxtEffectiveQuarter.Text, False)
        ' Combo options store SelectedIndex, which is zero-based. Picking the first entry stores
        ' "0", the second stores "1", and no selection stores "-1". This holds for every
        ' SelectedIndex tag in these subs.
        Preset.AddBulkTagValue("TotRules", PAY830.qcmbBxTotalRules.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("InclTerm", PAY830.qcmbInclTerminated.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("PayCode1", PAY830.qtxtPayCode1.Text, False)
        Preset.AddBulkTagValue("PayCode2", PAY830.qtxtPayCode2.Text, False)
        Preset.AddBulkTagValue("PayCode3", PAY830.qtxtPayCode3.Text, False)
        Preset.AddBulkTagValue("PayCode4", PAY830.qtxtPayCode4.Text, False)
        Preset.AddBulkTagValue("PayCode5", PAY830.qtxtPayCode5.Text, False)
        Preset.AddBulkTagValue("PayLoc1", PAY830.qtxtPayLocation1.Text, False)
        Preset.AddBulkTagValue("PayLoc2", PAY830.qtxtPayLocation2.Text, False)
        Preset.AddBulkTagValue("PayLoc3", PAY830.qtxtPayLocation3.Text, False)
        Preset.AddBulkTagValue("PayLoc4", PAY830.qtxtPayLocation4.Text, False)
        Preset.AddBulkTagValue("PayLoc5", PAY830.qtxtPayLocation5.Text, False)
        Preset.AddBulkTagValue("NameFrom", PAY830.qtxtLastNameFrom.Text, False)
        Preset.AddBulkTagValue("NameTo", PAY830.qtxtLastNameTo.Text, False)
        Preset.AddBulkTagValue("SSNMask", PAY830.qcmbSSNMask.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("RecType", PAY830.qcmbRecordType.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("CancWarr", PAY830.qcmbCancelledWarr.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("SummLvl", PAY830.qcmbSummaryLevel.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("NewPage", PAY830.qcmbNewPage.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("LineDtl", PAY830.qcmbPayLineDetail.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("PosSumm", PAY830.qcmbPositionSummary.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("DedDtl", PAY830.qcmbDeductionDetail.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("AcctDtl", PAY830.qcmbAccountDetail.SelectedIndex.ToString, False)
        ' Each SSN district tag keeps only the first two characters of the chosen item's text, as
        ' Dist does. For example, an item whose text begins "04" stores "04". With no selection,
        ' Items(-1) throws ArgumentOutOfRangeException. An item shorter than two characters makes
        ' Substring throw.
        Preset.AddBulkTagValue("SSNDist1", PAY830.qcmbSSNDi1.Items(PAY830.qcmbSSNDi1.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist2", PAY830.qcmbSSNDi2.Items(PAY830.qcmbSSNDi2.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist3", PAY830.qcmbSSNDi3.Items(PAY830.qcmbSSNDi3.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist4", PAY830.qcmbSSNDi4.Items(PAY830.qcmbSSNDi4.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist5", PAY830.qcmbSSNDi5.Items(PAY830.qcmbSSNDi5.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist6", PAY830.qcmbSSNDi6.Items(PAY830.qcmbSSNDi6.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist7", PAY830.qcmbSSNDi7.Items(PAY830.qcmbSSNDi7.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist8", PAY830.qcmbSSNDi8.Items(PAY830.qcmbSSNDi8.SelectedIndex).ToString.Substring(0, 2), False)
        Preset.AddBulkTagValue("SSNDist9", PAY830.qcmbSSNDi9.Items(PAY830.qcmbSSNDi9.SelectedIndex).ToString.Substring(0, 2), False)
        ' The tenth combo, qcmbSSNDi10, is stored under the suffix 0 as "SSNDist0", while the SSN
        ' entries below use "SSN10".
        Preset.AddBulkTagValue("SSNDist0", PAY830.qcmbSSNDi10.Items(PAY830.qcmbSSNDi10.SelectedIndex).ToString.Substring(0, 2), False)
        ' Each SSN tag reads the text of its masked box as displayed. It is saved even when that
        ' row's district is blank.
        Preset.AddBulkTagValue("SSN1", PAY830.mskSSN1.Text, False)
        Preset.AddBulkTagValue("SSN2", PAY830.mskSSN2.Text, False)
        Preset.AddBulkTagValue("SSN3", PAY830.mskSSN3.Text, False)
        Preset.AddBulkTagValue("SSN4", PAY830.mskSSN7.Text, False)
        Preset.AddBulkTagValue("SSN5", PAY830.mskSSN8.Text, False)
        Preset.AddBulkTagValue("SSN6", PAY830.mskSSN4.Text, False)
        Preset.AddBulkTagValue("SSN7", PAY830.mskSSN5.Text, False)
        Preset.AddBulkTagValue("SSN8", PAY830.mskSSN6.Text, False)
        Preset.AddBulkTagValue("SSN9", PAY830.mskSSN9.Text, False)
        Preset.AddBulkTagValue("SSN10", PAY830.mskSSN10.Text, False)
        ' Checked.ToString() stores "True" or "False", not a number like the SelectedIndex tags
        ' above.
        Preset.AddBulkTagValue("AddtlDt", PAY830.qchkAdditionalData.Checked.ToString(), False)

        'PAY830 -- Annual Pay Register Extract
        Preset.SaveBulkTags(PresetSystem, "PAY830", "00", "0001")
    End Sub

#End Region

#Region "PAY832 SavePreset sub"

    ''' <summary>
    ''' Saves the PAY832 options under report "PAY832". Inside the With block, each leading dot
    ''' reads from PAY832. The district combo needs a selection, or the first line throws before
    ''' anything is saved.
    ''' </summary>
    Sub SavePay832()

        'Analytix variables for Multi-Column Annual Pay Variance Extract
        '----------------------------------------------------------------------'
        '  Variable Name                    Type                Default Value  '
        '----------------------------------------------------------------------'
        '   Dist                            2 character string  NULL           '
        '   Title                           40 character string NULL           '
        '   PaidFrom                        Date                NULL           '
        '   PaidTo                          Date                NULL           '
        '   EffYrFr                         4 character string  NULL           '
        '   EffQtrFr                        1 character string  NULL           '
        '   EffYrTo                         4 character string  NULL           '
        '   EffQtrTo                        1 character string  NULL           '
        '   PayCode                         5 character string  NULL           '
        '   SmType                          1 - 10              1              '
        '----------------------------------------------------------------------'

        With PAY832

            ' This uses the same two-character district code as the other subs. With no district
            ' selected, Items(-1) throws ArgumentOutOfRangeException.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("PaidFrom", .qdateDatePaidFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("PaidTo", .qdateDatePaidTo.DateOnScreen.ToString, False)
            ' The effective year and quarter are saved as a from/to pair of four text boxes.
            ' Nothing here checks that "to" comes after "from".
            Preset.AddBulkTagValue("EffYrFr", .qtxtEffectiveYearFrom.Text, False)
            Preset.AddBulkTagValue("EffQtrFr", .qtxtEffectiveQuarterFrom.Text, False)
            Preset.AddBulkTagValue("EffYrTo", .qtxtEffectiveYearTo.Text, False)
            Preset.AddBulkTagValue("EffQtrTo", .qtxtEffectiveQuarterTo.Text, False)

            Dim MFPayCode1() As String = New String(10) {}
            ' The array returned by GetValues(True) replaces MFPayCode1.
            MFPayCode1 = .UcMFPayCode1.GetValues(True)
            ' Only element 0 of the returned values is saved, as a single PayCode tag. An empty
            ' array throws IndexOutOfRangeException here, and a Nothing element makes ToString
            ' throw NullReferenceException.
            Preset.AddBulkTagValue("PayCode", MFPayCode1(0).ToString(), False)
            ' SmType stores SelectedValue, the combo's bound value, not its position, unlike the
            ' index-based tags in the other subs. With no selection, SelectedValue is Nothing and
            ' ToString throws NullReferenceException.
            Preset.AddBulkTagValue("SmType", .qcmbSummaryType.SelectedValue.ToString, False)
        End With

        'PAY832 -- Multi-Column Annual Pay Variance Extract
        Preset.SaveBulkTags(PresetSystem, "PAY832", "00", "0001")

    End Sub

#End Region

#Region "PAY833 SavePreset sub"

    ''' <summary>
    ''' Saves the PAY833 options under report "PAY833". Unlike SavePay830, each SSN district combo
    ''' is wrapped in Try, so an empty selection skips only that tag. The district combo and every
    ''' other control are unguarded, and any exception from them stops the sub before SaveBulkTags.
    ''' </summary>
    Sub SavePay833()
        'Analytix variables for Control Group Extract
        '----------------------------------------------------------------------'
        '   Variable Name                   Type                Default Value  '
        '----------------------------------------------------------------------'
        '   Dist                            2 character string  NULL           '
        '   Title                           40 character string NULL           '
        '   SummLvl                         1 - 4               1              '
        '   DistSumm                        1 - 3               1              '
        '   RptSumm                         1 or 2              1              '
        '   NewPage                         1 or 2              1              '
        '   PaidFrom                        Date                NULL           '
        '   PaidTo                          Date                NULL           '
        '   RecType                         1 - 4               1              '
        '   CancWarr                        1 or 2              1              '
        '   InclTerm                        1 or 2              1              '
        '   TermDate                        Date                NULL           '
        '   PortLand                        1 or 2              1              '
        '   BU1                             5 character string  NULL           '
        '   BU2                             5 character string  NULL           '
        '   BU3                             5 character string  NULL           '
        '   BU4                             5 character string  NULL           '
        '   BU5                             5 character string  NULL           '
        '   BU6                             5 character string  NULL           '
        '   BU7                             5 character string  NULL           '
        '   BU8                             5 character string  NULL           '
        '   BU9                             5 character string  NULL           '
        '   BU0                             5 character string  NULL           '
        '   LG1                             5 character string  NULL           '
        '   LG2                             5 character string  NULL           '
        '   LG3                             5 character string  NULL           '
        '   LG4                             5 character string  NULL           '
        '   LG5                             5 character string  NULL           '
        '   LG6                             5 character string  NULL           '
        '   LG7                             5 character string  NULL           '
        '   LG8                             5 character string  NULL           '
        '   LG9                             5 character string  NULL           '
        '   LG0                             5 character string  NULL           '
        '   PayCode1                        5 character string  NULL           '
        '   PayCode2                        5 character string  NULL           '
        '   PayCode3                        5 character string  NULL           '
        '   PayCode4                        5 character string  NULL           '
        '   PayCode5                        5 character string  NULL           '
        '   PayCode6                        5 character string  NULL           '
        '   PayCode7                        5 character string  NULL           '
        '   PayCode8                        5 character string  NULL           '
        '   PayCode9                        5 character string  NULL           '
        '   PayCode0                        5 character string  NULL           '
        '   CtrlGrp1                        3 character string  NULL           '
        '   CtrlGrp2                        3 character string  NULL           '
        '   CtrlGrp3                        3 character string  NULL           '
        '   CtrlGrp4                        3 character string  NULL           '
        '   CtrlGrp5                        3 character string  NULL           '
        '   CtrlGrp6                        3 character string  NULL           '
        '   CtrlGrp7                        3 character string  NULL           '
        '   CtrlGrp8                        3 character string  NULL           '
        '   CtrlGrp9                        3 character string  NULL           '
        '   CtrlGrp0                        3 character string  NULL           '
        '   PayType1                        4 character string  NULL           '
        '   PayType2                        4 character string  NULL           '
        '   PayType3                        4 character string  NULL           '
        '   PayType4                        4 character string  NULL           '
        '   PayType5                        4 character string  NULL           '
        '   PayType6                        4 character string  NULL           '
        '   PayType7                        4 character string  NULL           '
        '   PayType8                        4 character string  NULL           '
        '   PayType9                        4 character string  NULL           '
        '   PayType0                        4 character string  NULL           '
        '   PayLoc1                         3 character string  NULL           '
        '   PayLoc2                         3 character string  NULL           '
        '   PayLoc3                         3 character string  NULL           '
        '   PayLoc4                         3 character string  NULL           '
        '   PayLoc5                         3 character string  NULL           '
        '   PayLoc6                         3 character string  NULL           '
        '   PayLoc7                         3 character string  NULL           '
        '   PayLoc8                         3 character string  NULL           '
        '   PayLoc9                         3 character string  NULL           '
        '   PayLoc0                         3 character string  NULL           '
        '   SSNDist1                        2 character string  NULL           '
        '   SSNDist2                        2 character string  NULL           '
        '   SSNDist3                        2 character string  NULL           '
        '   SSNDist4                        2 character string  NULL           '
        '   SSNDist5                        2 character string  NULL           '
        '   SSNDist6                        2 character string  NULL           '
        '   SSNDist7                        2 character string  NULL           '
        '   SSNDist8                        2 character string  NULL           '
        '   SSNDist9                        2 character string  NULL           '
        '   SSNDist0                        2 character string  NULL           '
        '   SSN1                            9 character string  NULL           '
        '   SSN2                            9 character string  NULL           '
        '   SSN3                            9 character string  NULL           '
        '   SSN4                            9 character string  NULL           '
        '   SSN5                            9 character string  NULL           '
        '   SSN6                            9 character string  NULL           '
        '   SSN7                            9 character string  NULL           '
        '   SSN8                            9 character string  NULL           '
        '   SSN9                            9 character string  NULL           '
        '   SSN0                            9 character string  NULL           '
        '----------------------------------------------------------------------'

        Preset.AddBulkTagValue("Dist", PAY833.qcmbDistrict.Items(PAY833.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
        Preset.AddBulkTagValue("Title", PAY833.qtxtBxRpTitle.Text, False)
        ' SummLvl, DistSumm, RptSumm and NewPage store zero-based positions. For example, the
        ' third summary level is saved as "2".
        Preset.AddBulkTagValue("SummLvl", PAY833.qcmbSummaryLevel.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("DistSumm", PAY833.qcmbDistSummary.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("RptSumm", PAY833.qcmbReportSummary.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("NewPage", PAY833.qcmbNewPage.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("PaidFrom", PAY833.qdateDatePaidFrom.DateOnScreen.ToString, False)
        Preset.AddBulkTagValue("PaidTo", PAY833.qdateDatePaidTo.DateOnScreen.ToString, False)
        Preset.AddBulkTagValue("RecType", PAY833.qcmbRecordType.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("CancWarr", PAY833.qcmbCancelledWarr.SelectedIndex.ToString, False)
        Preset.AddBulkTagValue("InclTerm", PAY833.qcmbInclTerminated.SelectedIndex.ToString, False)
        ' TermDate is saved from its date control whatever InclTerm is set to, so a preset can
        ' carry a cutoff date even when terminated employees are excluded.
        Preset.AddBulkTagValue("TermDate", PAY833.qdateTermCutoff.DateOnScreen.ToString, False)
        Preset.AddBulkTagValue("PortLand", PAY833.qcmbPortLand.SelectedIndex.ToString, False)
        ' Each list of ten text boxes is saved in box order, one tag per box. Blank boxes are
        ' still added as empty strings, so a list with gaps keeps its positions.
        Preset.AddBulkTagValue("BU1", PAY833.qtxtBU1.Text, False)
        Preset.AddBulkTagValue("BU2", PAY833.qtxtBU2.Text, False)
        Preset.AddBulkTagValue("BU3", PAY833.qtxtBU3.Text, False)
        Preset.AddBulkTagValue("BU4", PAY833.qtxtBU4.Text, False)
        Preset.AddBulkTagValue("BU5", PAY833.qtxtBU5.Text, False)
        Preset.AddBulkTagValue("BU6", PAY833.qtxtBU6.Text, False)
        Preset.AddBulkTagValue("BU7", PAY833.qtxtBU7.Text, False)
        Preset.AddBulkTagValue("BU8", PAY833.qtxtBU8.Text, False)
        Preset.AddBulkTagValue("BU9", PAY833.qtxtBU9.Text, False)
        ' The tenth BU, LG and PayLoc boxes are stored with the suffix "10". The tenth PayCode,
        ' CtrlGrp and PayType boxes use the suffix "0". Code that reads these tags back by name
        ' must use the same suffixes.
        Preset.AddBulkTagValue("BU10", PAY833.qtxtBU10.Text, False)
        Preset.AddBulkTagValue("LG1", PAY833.qtxtLG1.Text, False)
        Preset.AddBulkTagValue("LG2", PAY833.qtxtLG2.Text, False)
        Preset.AddBulkTagValue("LG3", PAY833.qtxtLG3.Text, False)
        Preset.AddBulkTagValue("LG4", PAY833.qtxtLG4.Text, False)
        Preset.AddBulkTagValue("LG5", PAY833.qtxtLG5.Text, False)
        Preset.AddBulkTagValue("LG6", PAY833.qtxtLG6.Text, False)
        Preset.AddBulkTagValue("LG7", PAY833.qtxtLG7.Text, False)
        Preset.AddBulkTagValue("LG8", PAY833.qtxtLG8.Text, False)
        Preset.AddBulkTagValue("LG9", PAY833.qtxtLG9.Text, False)
        Preset.AddBulkTagValue("LG10", PAY833.qtxtLG10.Text, False)
        Preset.AddBulkTagValue("PayCode1", PAY833.qtxtPayCode1.Text, False)
        Preset.AddBulkTagValue("PayCode2", PAY833.qtxtPayCode2.Text, False)
        Preset.AddBulkTagValue("PayCode3", PAY833.qtxtPayCode3.Text, False)
        Preset.AddBulkTagValue("PayCode4", PAY833.qtxtPayCode4.Text, False)
        Preset.AddBulkTagValue("PayCode5", PAY833.qtxtPayCode5.Text, False)
        Preset.AddBulkTagValue("PayCode6", PAY833.qtxtPayCode6.Text, False)
        Preset.AddBulkTagValue("PayCode7", PAY833.qtxtPayCode7.Text, False)
        Preset.AddBulkTagValue("PayCode8", PAY833.qtxtPayCode8.Text, False)
        Preset.AddBulkTagValue("PayCode9", PAY833.qtxtPayCode9.Text, False)
        ' The tenth pay code box, qtxtPayCode10, is stored as "PayCode0", not "PayCode10".
        Preset.AddBulkTagValue("PayCode0", PAY833.qtxtPayCode10.Text, False)
        Preset.AddBulkTagValue("CtrlGrp1", PAY833.qtxtCtrlGrp1.Text, False)
        Preset.AddBulkTagValue("CtrlGrp2", PAY833.qtxtCtrlGrp2.Text, False)
        Preset.AddBulkTagValue("CtrlGrp3", PAY833.qtxtCtrlGrp3.Text, False)
        Preset.AddBulkTagValue("CtrlGrp4", PAY833.qtxtCtrlGrp4.Text, False)
        Preset.AddBulkTagValue("CtrlGrp5", PAY833.qtxtCtrlGrp5.Text, False)
        Preset.AddBulkTagValue("CtrlGrp6", PAY833.qtxtCtrlGrp6.Text, False)
        Preset.AddBulkTagValue("CtrlGrp7", PAY833.qtxtCtrlGrp7.Text, False)
        Preset.AddBulkTagValue("CtrlGrp8", PAY833.qtxtCtrlGrp8.Text, False)
        Preset.AddBulkTagValue("CtrlGrp9", PAY833.qtxtCtrlGrp9.Text, False)
        ' The tenth control group box is stored as "CtrlGrp0".
        Preset.AddBulkTagValue("CtrlGrp0", PAY833.qtxtCtrlGrp10.Text, False)
        Preset.AddBulkTagValue("PayType1", PAY833.qtxtPayType1.Text, False)
        Preset.AddBulkTagValue("PayType2", PAY833.qtxtPayType2.Text, False)
        Preset.AddBulkTagValue("PayType3", PAY833.qtxtPayType3.Text, False)
        Preset.AddBulkTagValue("PayType4", PAY833.qtxtPayType4.Text, False)
        Preset.AddBulkTagValue("PayType5", PAY833.qtxtPayType5.Text, False)
        Preset.AddBulkTagValue("PayType6", PAY833.qtxtPayType6.Text, False)
        Preset.AddBulkTagValue("PayType7", PAY833.qtxtPayType7.Text, False)
        Preset.AddBulkTagValue("PayType8", PAY833.qtxtPayType8.Text, False)
        Preset.AddBulkTagValue("PayType9", PAY833.qtxtPayType9.Text, False)
        ' The tenth pay type box is stored as "PayType0".
        Preset.AddBulkTagValue("PayType0", PAY833.qtxtPayType10.Text, False)
        Preset.AddBulkTagValue("PayLoc1", PAY833.qtxtPayLocation1.Text, False)
        Preset.AddBulkTagValue("PayLoc2", PAY833.qtxtPayLocation2.Text, False)
        Preset.AddBulkTagValue("PayLoc3", PAY833.qtxtPayLocation3.Text, False)
        Preset.AddBulkTagValue("PayLoc4", PAY833.qtxtPayLocation4.Text, False)
        Preset.AddBulkTagValue("PayLoc5", PAY833.qtxtPayLocation5.Text, False)
        Preset.AddBulkTagValue("PayLoc6", PAY833.qtxtPayLocation6.Text, False)
        Preset.AddBulkTagValue("PayLoc7", PAY833.qtxtPayLocation7.Text, False)
        Preset.AddBulkTagValue("PayLoc8", PAY833.qtxtPayLocation8.Text, False)
        Preset.AddBulkTagValue("PayLoc9", PAY833.qtxtPayLocation9.Text, False)
        ' The tenth pay location box keeps its number and is stored as "PayLoc10".
        Preset.AddBulkTagValue("PayLoc10", PAY833.qtxtPayLocation10.Text, False)
        ' Any exception here is discarded, and SSNDist1 is simply not added. Examples are
        ' Items(-1) when the combo has no selection, or Substring on item text shorter than two
        ' characters. The same holds for each district and SSN pair below.
        Try
            Preset.AddBulkTagValue("SSNDist1", PAY833.qcmbSSNDi1.Items(PAY833.qcmbSSNDi1.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        ' SSN1 is added even when the SSNDist1 tag above was skipped, so the saved preset can hold
        ' an SSN with no matching district tag.
        Preset.AddBulkTagValue("SSN1", PAY833.mskSSN1.Text, False)

        ' The Try around each district combo covers only that single line. An exception in one row
        ' does not stop the rows after it.
        Try
            Preset.AddBulkTagValue("SSNDist2", PAY833.qcmbSSNDi2.Items(PAY833.qcmbSSNDi2.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN2", PAY833.mskSSN2.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist3", PAY833.qcmbSSNDi3.Items(PAY833.qcmbSSNDi3.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN3", PAY833.mskSSN3.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist4", PAY833.qcmbSSNDi4.Items(PAY833.qcmbSSNDi4.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN4", PAY833.mskSSN4.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist5", PAY833.qcmbSSNDi5.Items(PAY833.qcmbSSNDi5.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN5", PAY833.mskSSN5.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist6", PAY833.qcmbSSNDi6.Items(PAY833.qcmbSSNDi6.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN6", PAY833.mskSSN6.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist7", PAY833.qcmbSSNDi7.Items(PAY833.qcmbSSNDi7.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN7", PAY833.mskSSN7.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist8", PAY833.qcmbSSNDi8.Items(PAY833.qcmbSSNDi8.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN8", PAY833.mskSSN8.Text, False)

        Try
            Preset.AddBulkTagValue("SSNDist9", PAY833.qcmbSSNDi9.Items(PAY833.qcmbSSNDi9.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        Preset.AddBulkTagValue("SSN9", PAY833.mskSSN9.Text, False)

        Try
            ' The tenth combo, qcmbSSNDi10, is stored as "SSNDist0", but its SSN below is stored
            ' as "SSN10".
            Preset.AddBulkTagValue("SSNDist0", PAY833.qcmbSSNDi10.Items(PAY833.qcmbSSNDi10.SelectedIndex).ToString.Substring(0, 2), False)
        Catch ex As Exception
        End Try

        ' The tenth SSN keeps the suffix "10", unlike the tenth district tag above it.
        Preset.AddBulkTagValue("SSN10", PAY833.mskSSN10.Text, False)

        'PAY833 -- Control Group Extract
        Preset.SaveBulkTags(PresetSystem, "PAY833", "00", "0001")
    End Sub

#End Region

#Region "PAY835 SavePreset sub"

    ''' <summary>
    ''' Saves the district, title and year for PAY835 under report "PAY835". The district combo
    ''' needs a selection, or the first line throws before SaveBulkTags.
    ''' </summary>
    Sub SavePay835()

        'Analytix variables for Pay Type Extract
        '----------------------------------------------------------------------'
        '   Variable Name                   Type                Default Value  '
        '----------------------------------------------------------------------'
        '   Dist                            2 character string  NULL           '
        '   Title                           40 character string NULL           '
        '   Year                            4-digit year        CURRENT YEAR   '
        '   Quarter                         1 - 4               NULL           '
        '----------------------------------------------------------------------'

        Preset.AddBulkTagValue("Dist", PAY835.qcmbDistrict.Items(PAY835.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
        ' The title here reads qtxtBxRepTitle3, not the qtxtBxRpTitle box used by PAY830 through
        ' PAY833.
        Preset.AddBulkTagValue("Title", PAY835.qtxtBxRepTitle3.Text, False)
        ' Year is saved exactly as typed, and no default is filled in here. An empty box stores an
        ' empty string, and no four-digit check is made.
        Preset.AddBulkTagValue("Year", PAY835.qtxtYear.Text, False)

        'PAY835 -- Pay Type Extract
        Preset.SaveBulkTags(PresetSystem, "PAY835", "00", "0001")

    End Sub

#End Region

#Region "PAY836 SavePreset sub"

    ''' <summary>
    ''' Saves the district, title and year for PAY836 under report "PAY836". As in SavePay835, an
    ''' empty district selection throws before anything is saved.
    ''' </summary>
    Sub SavePay836()
        'Analytix variables for Voluntary Deduction Extract
        '----------------------------------------------------------------------'
        '   Variable Name                   Type                Default Value  '
        '----------------------------------------------------------------------'
        '   Dist                            2 character string  NULL           '
        '   Title                           40 character string NULL           '
        '   Year                            4-digit year        CURRENT YEAR   '
        '----------------------------------------------------------------------'

        Preset.AddBulkTagValue("Dist", PAY836.qcmbDistrict.Items(PAY836.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
        ' As in PAY835, the title comes from qtxtBxRepTitle3.
        Preset.AddBulkTagValue("Title", PAY836.qtxtBxRepTitle3.Text, False)
        ' Year is saved as typed, with no default and no format check. An empty box stores an
        ' empty string.
        Preset.AddBulkTagValue("Year", PAY836.qtxtYear.Text, False)

        'PAY836 -- Voluntary Deduction Extract
        Preset.SaveBulkTags(PresetSystem, "PAY836", "00", "0001")
    End Sub

#End Region

#End Region

#End Region

#End Region
End Class
