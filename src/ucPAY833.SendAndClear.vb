' Builds the outgoing request for this report and handles input and clearing on the selection
' tabs. Send assembles a fixed-layout header from the user's session values plus the report data.
' The pay code, location and BU boxes accept digits only. ClearField and the tab-change handler
' both depend on which tab is selected, so Clear acts on the visible tab and its labels describe
' that tab.
Option Explicit On
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Writes the result into msgSend. The header layout is 2-character function, 3-digit district,
    ''' 4-digit year, 4-digit site, 37 blanks, then the program field. PadLeft only pads, so a
    ''' longer value keeps its length and shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim strFunction As String = "00"
        Dim strDistrictNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strSchoolNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strProgram As String = "pay833st.!pjsch.!pact         "

        ' Report data is appended after the header, taken from the PAY833 control on frmReport.
        Dim strData As String = My.Forms.frmReport.PAY833.GetData()

        msgSend = strFunction & strDistrictNo & strUserYear & strSchoolNo &
            Space(37) & strProgram & strData

    End Sub


    Private Sub qtxtBoxCtrlGrp1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        qtxtPayCode5.KeyPress, _
        qtxtPayLocation5.KeyPress, _
        qtxtPayCode4.KeyPress, _
        qtxtPayCode3.KeyPress, _
        qtxtPayCode2.KeyPress, _
        qtxtPayCode1.KeyPress, _
        qtxtPayLocation4.KeyPress, _
        qtxtPayLocation3.KeyPress, _
        qtxtPayLocation2.KeyPress, _
        qtxtPayLocation1.KeyPress, _
        qtxtBU10.KeyPress, _
        qtxtBU9.KeyPress, _
        qtxtBU8.KeyPress, _
        qtxtBU7.KeyPress, _
        qtxtBU6.KeyPress, _
        qtxtBU5.KeyPress, _
        qtxtBU4.KeyPress, _
        qtxtBU3.KeyPress, _
        qtxtBU2.KeyPress, _
        qtxtBU1.KeyPress, _
        qtxtPayCode10.KeyPress, _
        qtxtPayCode9.KeyPress, _
        qtxtPayCode8.KeyPress, _
        qtxtPayCode7.KeyPress, _
        qtxtPayCode6.KeyPress, _
        qtxtPayLocation10.KeyPress, _
        qtxtPayLocation9.KeyPress, _
        qtxtPayLocation8.KeyPress, _
        qtxtPayLocation7.KeyPress, _
        qtxtPayLocation6.KeyPress

        ' Allows only digits and Backspace. Setting KeyChar to Nothing discards any other key.
        If ((e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back)) And _
            ((e.KeyChar < "0") Or _
            (e.KeyChar > "9"))) Then
            e.KeyChar = Nothing
        End If

    End Sub

    Public Sub ClearField()

        ' Tab 0 resets selections and restores default combo choices. Tab 1 clears only the
        ' employee tab. Any other index does nothing.
        If tabctrlReports.SelectedIndex = 0 Then
            ClearControls(tabReportSelections)
            qcmbDistSummary.SelectedIndex = 1
            qcmbDistrict.SelectedIndex = holdDistDefaultSelection
        ElseIf tabctrlReports.SelectedIndex = 1 Then
            ClearControls(tabSSN)
        End If

    End Sub

    Private Sub tabctrlReports_TabIndexChanged(sender As Object, e As System.EventArgs) Handles tabctrlReports.SelectedIndexChanged

        ' Matches tabs by name, so any other tab leaves the previous labels in place.
        Select Case tabctrlReports.SelectedTab.Name

            Case "tabReportSelections"
                My.Forms.frmReport.tlStrpBttnClear.ToolTipText = "Clear Report Selections [Shift+F1]"
                My.Forms.frmReport.ClearScreenToolStripMenuItem.Text = "Clear Report Selections"

            Case "tabSSN"
                My.Forms.frmReport.tlStrpBttnClear.ToolTipText = "Clear Employee Selections [Shift+F1]"
                My.Forms.frmReport.ClearScreenToolStripMenuItem.Text = "Clear Employee Selections"


        End Select

    End Sub

End Class
