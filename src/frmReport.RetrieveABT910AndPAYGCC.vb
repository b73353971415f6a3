' Restores saved report options into the ABT910, ABT920, ABT990 and PAYGCC option panels of
' frmReport. Each Retrieve method asks Preset.GetBulkTags for one report code under PresetSystem,
' with the fixed "00" and "0001" arguments. Only when that call succeeds does the method read
' values by tag name with Preset.BulkTagsValue and write them into the matching controls. Values
' go straight into Boolean, Integer and Date properties through late-bound conversion. Where that
' conversion can fail, the assignment sits in a Try whose Catch leaves the control as it was.
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports TELTANORNetRestClients

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When GetBulkTags returns False nothing is touched, so the panel keeps its current values.
    ''' </summary>
    Private Sub RetrieveAbt910()
        If Preset.GetBulkTags(PresetSystem, "ABT910", "00", "0001") Then
            '   Title
            ABT910.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
            '   current positive contributions
            Try
                ' Both buttons share one Try, so if ChkBttnN cannot convert to Boolean, ChkBttnY
                ' is never read.
                Me.ABT910.qrdBttnN.Checked = Preset.BulkTagsValue("ChkBttnN", "")
                Me.ABT910.qrdBttnY.Checked = Preset.BulkTagsValue("ChkBttnY", "")
            Catch ex As Exception
                'already set checked
            End Try
            '   A/B tax location
            Try
                ' The stored value must convert to an index inside the list. For example, "2"
                ' selects the third item of a three-item combo, while "5" throws and the Catch
                ' keeps the current selection.
                ABT910.qcmbBxCurrent.SelectedIndex = Preset.BulkTagsValue("Current", "")
            Catch ex As Exception
                '   already set to index 0
            End Try
            '   Map to drop position
            Try
                ABT910.qcmbBxNew.SelectedIndex = Preset.BulkTagsValue("New", "")
            Catch ex As Exception
                '   already set to index 0
            End Try
            ' The ten map boxes take the stored text as is, with no conversion, so they need no
            ' Try.
            ABT910.qtxtBxMap0.Text = Preset.BulkTagsValue("Map0", "")
            ABT910.qtxtBxMap1.Text = Preset.BulkTagsValue("Map1", "")
            ABT910.qtxtBxMap2.Text = Preset.BulkTagsValue("Map2", "")
            ABT910.qtxtBxMap3.Text = Preset.BulkTagsValue("Map3", "")
            ABT910.qtxtBxMap4.Text = Preset.BulkTagsValue("Map4", "")
            ABT910.qtxtBxMap5.Text = Preset.BulkTagsValue("Map5", "")
            ABT910.qtxtBxMap6.Text = Preset.BulkTagsValue("Map6", "")
            ABT910.qtxtBxMap7.Text = Preset.BulkTagsValue("Map7", "")
            ABT910.qtxtBxMap8.Text = Preset.BulkTagsValue("Map8", "")
            ABT910.qtxtBxMap9.Text = Preset.BulkTagsValue("Map9", "")

        End If
    End Sub
    ''' <summary>
    ''' Follows the same load-then-copy pattern as RetrieveAbt910, with each convertible group in
    ''' its own Try so that one bad value only skips its own group.
    ''' </summary>
    Private Sub RetrieveAbt920()
        If Preset.GetBulkTags(PresetSystem, "ABT920", "00", "0001") Then
            '   Title
            ABT920.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

            '   Code
            Try
                ABT920.qcmbBxReport.SelectedIndex = Preset.BulkTagsValue("Report", "")
            Catch ex As Exception

            End Try
            '   Detail
            Try
                ABT920.qcmbBxDetail.SelectedIndex = Preset.BulkTagsValue("Detail", "")
            Catch ex As Exception

            End Try
            '   Sort
            Try
                ABT920.qcmbBxSort.SelectedIndex = Preset.BulkTagsValue("Sort", "")
            Catch ex As Exception

            End Try
            '   Reset and Control Date
            Try
                ' Both dates share this Try, so a ResetDt value that does not parse as a date also
                ' leaves CtrlDate unread.
                ABT920.qdtpResetDate.Value = Preset.BulkTagsValue("ResetDt", "")
                ABT920.qdtpControlDate.Value = Preset.BulkTagsValue("CtrlDate", "")
            Catch ex As Exception

            End Try
            '   Delete Date, Radios and Checkbox
            Try
                ' Any failure in this group stops the rest of it. For example, a bad ChkCdE leaves
                ' ChkCdB, ChkTerm and both Create buttons unread.
                ABT920.qrdBttnResetCodeM.Checked = Preset.BulkTagsValue("ChkCdM", "")
                ABT920.qrdBttnResetCodeE.Checked = Preset.BulkTagsValue("ChkCdE", "")
                ABT920.qrdBttnResetCodeB.Checked = Preset.BulkTagsValue("ChkCdB", "")
                ABT920.qchckBxTerm.Checked = Preset.BulkTagsValue("ChkTerm", "")
                ABT920.qrdBttnCreateN.Checked = Preset.BulkTagsValue("ChkCrteN", "")
                ABT920.qrdBttnCreateY.Checked = Preset.BulkTagsValue("ChkCrteY", "")
            Catch ex As Exception
                'already set
            End Try
            ' DelDate has its own Try, so a bad delete date cannot skip the radio and checkbox
            ' values set above.
            Try
                ABT920.qdtpDeleteDate.Value = Preset.BulkTagsValue("DelDate", "")
            Catch ex As Exception
                '   just set the current date
            End Try
            '   dropped bodies
            ABT920.qtxtBx0.Text = Preset.BulkTagsValue("Bx0", "")
            ' Bx0 through Bx19 receive the stored text without conversion.
            ABT920.qtxtBx1.Text = Preset.BulkTagsValue("Bx1", "")
            ABT920.qtxtBx2.Text = Preset.BulkTagsValue("Bx2", "")
            ABT920.qtxtBx3.Text = Preset.BulkTagsValue("Bx3", "")
            ABT920.qtxtBx4.Text = Preset.BulkTagsValue("Bx4", "")
            ABT920.qtxtBx5.Text = Preset.BulkTagsValue("Bx5", "")
            ABT920.qtxtBx6.Text = Preset.BulkTagsValue("Bx6", "")
            ABT920.qtxtBx7.Text = Preset.BulkTagsValue("Bx7", "")
            ABT920.qtxtBx8.Text = Preset.BulkTagsValue("Bx8", "")
            ABT920.qtxtBx9.Text = Preset.BulkTagsValue("Bx9", "")
            ABT920.qtxtBx10.Text = Preset.BulkTagsValue("Bx10", "")
            ABT920.qtxtBx11.Text = Preset.BulkTagsValue("Bx11", "")
            ABT920.qtxtBx12.Text = Preset.BulkTagsValue("Bx12", "")
            ABT920.qtxtBx13.Text = Preset.BulkTagsValue("Bx13", "")
            ABT920.qtxtBx14.Text = Preset.BulkTagsValue("Bx14", "")
            ABT920.qtxtBx15.Text = Preset.BulkTagsValue("Bx15", "")
            ABT920.qtxtBx16.Text = Preset.BulkTagsValue("Bx16", "")
            ABT920.qtxtBx17.Text = Preset.BulkTagsValue("Bx17", "")
            ABT920.qtxtBx18.Text = Preset.BulkTagsValue("Bx18", "")
            ABT920.qtxtBx19.Text = Preset.BulkTagsValue("Bx19", "")
            ' inclusive, exclusive, or all
            Try
                ' As with the other radio groups, one unconvertible value skips the buttons after
                ' it in this Try.
                ABT920.qrdBttnInclude.Checked = Preset.BulkTagsValue("ChkIncl", "")
                ABT920.qrdBttnExclude.Checked = Preset.BulkTagsValue("ChkExcl", "")
                ABT920.qrdBttnAll.Checked = Preset.BulkTagsValue("ChkAll", "")
            Catch ex As Exception
                'already set
            End Try
        End If
    End Sub

    Private Sub RetrieveABT990()
        With ABT990
            ' SetDistrictCombo receives the combo and the tag name "Dist" rather than a value.
            If Preset.GetBulkTags(PresetSystem, "ABT990", "00", "0001") Then
                '   A/B District Number
                SetDistrictCombo(.qcmbDistrict, "Dist")
                '   Convert Dates
                Try
                    ABT990.qdateStart.Value = Preset.BulkTagsValue("DateStrt", "")
                    ABT990.qdateEnd.Value = Preset.BulkTagsValue("DateEnd", "")
                Catch ex As Exception
                    'date already default
                End Try
                '   leave groups
                For idx As Integer = 1 To 20
                    ' Each name qtxtLeaveGrp1 to qtxtLeaveGrp20 must exist directly in
                    ' ABT990.Controls as a TELTANORTextBox. Otherwise the cast or the Text
                    ' assignment throws, and nothing here catches it.
                    CType(ABT990.Controls("qtxtLeaveGrp" & idx.ToString), TELTANORTextBox).Text = _
                        Preset.BulkTagsValue("LG" & idx.ToString, "")
                Next
                '   update type
                ABT990.qcmbUpdate.SelectedValue = Preset.BulkTagsValue("Update", "")
                '   Title
                ABT990.qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    Private Sub RetrievePAYGCC()
        With Me.PAYGCC
            ' Unlike the other three methods, the report code comes from frmReport.selTree,
            ' upper-cased, so the preset loaded depends on the selected report.
            If Preset.GetBulkTags(PresetSystem, frmReport.selTree.ToUpper, "00", "0001") Then
                '   FY
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("FY", "")
                '   File version
                .qtxtFileVersion.Text = Preset.BulkTagsValue("File", "")
                '   SSN mask
                .qcmbBxSsnMask.Text = Preset.BulkTagsValue("SSNMask", "")
                ' The three dates share one Try, so a failing DateFrom also skips DateTo and
                ' DateCtrl.
                Try
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo", "")
                    .qdateControlDate.Value = Preset.BulkTagsValue("DateCtrl", "")
                Catch ex As Exception

                End Try
                ' acc has eleven slots (0 to 10), but only 0 to 5 are filled. The same array is
                ' refilled for each account group: Contr1..Contr6 go to benclassContribution, then
                ' Cost1..Cost6 overwrite those six slots before benclassCost receives the array.
                ' Slots 6 to 10 stay Nothing.
                Dim acc(10) As String
                '   Contribution accounts
                For idx As Integer = 0 To 5
                    acc(idx) = Preset.BulkTagsValue("Contr" & (idx + 1).ToString, "")
                Next
                .benclassContribution.SetValues(acc)
                '   Cost Accounts
                For idx As Integer = 0 To 5
                    acc(idx) = Preset.BulkTagsValue("Cost" & (idx + 1).ToString, "")
                Next
                .benclassCost.SetValues(acc)
                '   Insurance Accounts
                For idx As Integer = 0 To 5
                    acc(idx) = Preset.BulkTagsValue("Ins" & (idx + 1).ToString, "")
                Next
                .benclassInsurance.SetValues(acc)
                '   Shares Accounts
                For idx As Integer = 0 To 5
                    acc(idx) = Preset.BulkTagsValue("Share" & (idx + 1).ToString, "")
                Next
                .benclassShare.SetValues(acc)
                '   external referral inclusion
                Try
                    ' Incl must convert to Boolean; if it does not, the Catch leaves the checkbox
                    ' unchanged.
                    .qchkIncludeExtRefDist.Checked = Preset.BulkTagsValue("Incl", "")
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub

End Class
