' Resets input fields for whichever report tab is showing, and keeps the parent report form's
' Clear command wording in step with that tab. ClearField reads the selected tab's Name and resets
' only that tab's controls. The tab-change handler updates the tooltip and menu text, so the label
' always names the tab that ClearField will act on.
Imports QSSNETBase.TELTANORMessage

Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl

    Public Sub ClearField()

        ' Tabs are matched by their Name string, so a tab with any other name is left untouched. A
        ' tab must be selected, because .Name is read directly from SelectedTab.
        Select Case tabctrlReports.SelectedTab.Name
            Case "tabReportSelections"
                qtxtBxRpTitle.Clear()
                ' District combos return to intdistrictdefault, while the other combos return to
                ' their first entry (index 0).
                qcmbDistrict.SelectedIndex = intdistrictdefault
                qdateDatePaidFrom.ClearDate
                qdateDatePaidTo.ClearDate
                qcmbNewPage.SelectedIndex = 0
                qcmbPositionSummary.SelectedIndex = 0
                qcmbBxTotalRules.SelectedIndex = 0
                qcmbInclTerminated.SelectedIndex = 0
                qcmbSSNMask.SelectedIndex = 0
                qcmbRecordType.SelectedIndex = 0
                qcmbCancelledWarr.SelectedIndex = 0
                qcmbSummaryLevel.SelectedIndex = 0
                qcmbPayLineDetail.SelectedIndex = 0
                qcmbDeductionDetail.SelectedIndex = 0
                qcmbAccountDetail.SelectedIndex = 0
                qtxtEffectiveYear.Clear()
                qtxtEffectiveQuarter.Clear()
                qtxtPayCode1.Clear()
                qtxtPayCode2.Clear()
                qtxtPayCode3.Clear()
                qtxtPayCode4.Clear()
                qtxtPayCode5.Clear()
                qtxtPayLocation1.Clear()
                qtxtPayLocation2.Clear()
                qtxtPayLocation3.Clear()
                qtxtPayLocation4.Clear()
                qtxtPayLocation5.Clear()
                qtxtLastNameFrom.Clear()
                qtxtLastNameTo.Clear()
                qchkAdditionalData.Checked = False
                ' GetUserSec runs last, after every report field has been reset, so the resets
                ' above cannot overwrite anything it sets.
                GetUserSec()
            Case "tabSSN"
                ' All ten district/SSN pairs are reset together, so no employee row keeps a
                ' partial selection.
                qcmbSSNDi1.SelectedIndex = intdistrictdefault
                qcmbSSNDi2.SelectedIndex = intdistrictdefault
                qcmbSSNDi3.SelectedIndex = intdistrictdefault
                qcmbSSNDi4.SelectedIndex = intdistrictdefault
                qcmbSSNDi5.SelectedIndex = intdistrictdefault
                qcmbSSNDi6.SelectedIndex = intdistrictdefault
                qcmbSSNDi7.SelectedIndex = intdistrictdefault
                qcmbSSNDi8.SelectedIndex = intdistrictdefault
                qcmbSSNDi9.SelectedIndex = intdistrictdefault
                qcmbSSNDi10.SelectedIndex = intdistrictdefault
                mskSSN1.Clear()
                mskSSN2.Clear()
                mskSSN3.Clear()
                mskSSN4.Clear()
                mskSSN5.Clear()
                mskSSN6.Clear()
                mskSSN7.Clear()
                mskSSN8.Clear()
                mskSSN9.Clear()
                mskSSN10.Clear()
        End Select
    End Sub
    ''' <summary>
    ''' This handler runs on SelectedIndexChanged despite its name. It changes only the text on
    ''' frmReport's default instance obtained through My.Forms.
    ''' </summary>
    Private Sub tabctrlReports_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabctrlReports.SelectedIndexChanged
        With tabctrlReports
            Select Case .SelectedTab.Name
                Case "tabReportSelections"
                    ' The Shift+F1 here is only tooltip text; the key binding itself is not set in
                    ' this file.
                    My.Forms.frmReport.tlStrpBttnClear.ToolTipText = "Clear Report Selections [Shift+F1]"
                    My.Forms.frmReport.ClearScreenToolStripMenuItem.Text = "Clear Report Selections"
                Case "tabSSN"
                    My.Forms.frmReport.tlStrpBttnClear.ToolTipText = "Clear Employee Selections [Shift+F1]"
                    My.Forms.frmReport.ClearScreenToolStripMenuItem.Text = "Clear Employee Selections"
            End Select
        End With
    End Sub
End Class
