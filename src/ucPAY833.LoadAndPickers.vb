Partial Public Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Opens the list picker for one code group; frmMasterFileSelect writes the picks back into
    ''' the ten boxes of that group ("pay833" branch).
    ''' </summary>
    Private Sub ShowPicker(ByVal masterFile As String)
        ' The first six characters of selTree name the report for the picker, so "pay833ld" gives
        ' "pay833", and a selTree shorter than six characters makes Substring throw. The picker is
        ' shown modeless and is handed the report form, not this panel.
        Dim lMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), masterFile, "")
        lMasterFile._frmReport = frmReport
        lMasterFile.Show()
    End Sub

    Private Sub qbttnBU_Click(sender As Object, e As System.EventArgs) Handles qbttnBU.Click
        ShowPicker("bargaining unit")
    End Sub

    Private Sub qbttnControlGroup_Click(sender As Object, e As System.EventArgs) Handles qbttnControlGroup.Click
        ShowPicker("control group")
    End Sub

    Private Sub qbttnLG_Click(sender As Object, e As System.EventArgs) Handles qbttnLG.Click
        ShowPicker("leave group")
    End Sub

    Private Sub qbttnPayCode_Click(sender As Object, e As System.EventArgs) Handles qbttnPayCode.Click
        ShowPicker("pay code")
    End Sub

    Private Sub qbttnPayLocation_Click(sender As Object, e As System.EventArgs) Handles qbttnPayLocation.Click
        ShowPicker("pay location")
    End Sub

    ''' <summary>
    ''' Fills the district lists and the fixed choices GetData reads (as ucPay830 does); the logon
    ''' district entry ("pay833ld") keeps the district lists on the user's own district.
    ''' </summary>
    Private Sub ucPAY833_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All eleven boxes get the same items and the same default selection, so one district list
        ' serves both the main district and the ten district boxes.
        Dim districts() As ComboBox = {qcmbDistrict, qcmbSSNDi1, qcmbSSNDi2, qcmbSSNDi3, qcmbSSNDi4, qcmbSSNDi5,
                                       qcmbSSNDi6, qcmbSSNDi7, qcmbSSNDi8, qcmbSSNDi9, qcmbSSNDi10}
        For Each Item As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _DistrictDictionary
            Dim district As TELTANORSystem.Databases.PERPAY.DISTRICT = CType(Item.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)
            ' Skips districts the user may not see and any "No - Name" text already listed. The
            ' repeat check looks only at qcmbDistrict, which is enough because every box receives
            ' identical items.
            If Not IsDistrictAllowed(district.No) OrElse qcmbDistrict.Items.Contains(district.No & " - " & district.Name) Then Continue For
            For Each cmb As ComboBox In districts
                cmb.Items.Add(district.No & " - " & district.Name)
                ' The just-added item is selected when it is the user's district. If that district
                ' is filtered out, no box gets a selection from this loop.
                If district.No = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then cmb.SelectedIndex = cmb.Items.Count - 1
                ' Enabled is set only inside the loop, so when no district is added the boxes keep
                ' their current state.
                cmb.Enabled = (frmReport.selTree <> "pay833ld")
            Next
        Next
        ' Taken after the loop, so it holds the index of the user's district, or -1 if that
        ' district was never added.
        holdDistDefaultSelection = qcmbDistrict.SelectedIndex
        FillChoices(qcmbSummaryLevel, "Detail", "D", "Summary", "S", "Totals", "T")
        FillChoices(qcmbDistSummary, "", " ", "Yes", "Y", "No", "N")
        ' Replaces the first-item default from FillChoices, so district summary starts on "Yes"
        ' (value "Y").
        qcmbDistSummary.SelectedIndex = 1
        FillChoices(qcmbReportSummary, "", " ", "Yes", "Y", "No", "N")
        FillChoices(qcmbNewPage, "", " ", "Yes", "Y", "No", "N")
        FillChoices(qcmbRecordType, "All Records", "", "Adjustments", "A", "Hand Warrants", "H", "Machine Warrants", "M")
        FillChoices(qcmbCancelledWarr, "Open and Cancelled", "", "Cancelled", "C", "Exclude Cancelled", "X", "Uncancel", "U")
        FillChoices(qcmbInclTerminated, "Yes", "Y", "No", "N")
        FillChoices(qcmbPortLand, "Portrait", "P", "Landscape", "L")
    End Sub

    ''' <summary>
    ''' pairs alternates display text and value, so ("Yes", "Y", "No", "N") adds two items. The
    ''' array needs an even length, or pairs(i + 1) runs past its end. The first item becomes the
    ''' default.
    ''' </summary>
    Private Shared Sub FillChoices(ByVal cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox, ByVal ParamArray pairs() As String)
        cmb.Clear()
        For i As Integer = 0 To pairs.Length - 1 Step 2
            cmb.AddItem(pairs(i), pairs(i + 1))
        Next
        cmb.SelectedIndex = 0
    End Sub

End Class
