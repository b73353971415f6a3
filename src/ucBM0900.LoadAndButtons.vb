' Sets up the BM0900 parameter control. On load it reads the user's BM0900 security string and
' gives every lookup button the same icon. It then clears the record date, fills the fixed
' drop-down lists, and presets the orphaned-deduction choice from the first character of that
' security string. Each lookup button opens a non-modal master-file selection window, passing the
' first six characters of the report's selected tree value, a lookup type text and the owning
' report form. A shared helper turns a date into MM/DD/YYYY text, or into blanks for 12/31/1899.
Imports TELTANORSystem

Partial Public Class ucBM0900
    Inherits System.Windows.Forms.UserControl

    Private Sub ucBM0200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The stored string is read again by the Select Case below, so this assignment has to come
        ' first.
        usersecBM0900 = _SecuritySettings.Item("BM0900").ToString
        qbttnBU.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPaySched.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPayLocation.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnControlGroup.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnBenefitStatus.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPackageCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPlanCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnLevelCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnDeductions.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPayCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()

        qdateRecordDate.ClearDate()
        ' This has to run before the Select Case, because it clears qcmbOrphanedDed and resets its
        ' index to 0; if it ran afterwards it would undo the security-based preset.
        LoadHardCodedDropDowns()

        ' Mid is 1-based, so this takes the first character; a string starting "D" selects index
        ' 1, "D - Delete Orphaned, Process Others". Any other first character, or an empty string,
        ' leaves index 0 ("N") as set by LoadHardCodedDropDowns.
        Select Case Mid(usersecBM0900, 1, 1)
            Case "N"
                qcmbOrphanedDed.SelectedIndex = 0
            Case "D"
                qcmbOrphanedDed.SelectedIndex = 1
            Case "O"
                qcmbOrphanedDed.SelectedIndex = 2
        End Select

    End Sub


    Private Sub LoadHardCodedDropDowns()
        'this sub adds all the items to the drop downs whose
        'data is hard coded and not pulled from another file

        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Employee Name", "1")
        qcmbBxSort.AddItem("Deduction Code", "2")
        qcmbBxSort.SelectedIndex = 0

        qcmbBxRunMode.Clear()
        qcmbBxRunMode.AddItem("Update, Save Changes and Produce a Change Report", "1")
        qcmbBxRunMode.AddItem("Report Only", "2")
        ' Defaults to the second entry, Report Only, not the update mode.
        qcmbBxRunMode.SelectedIndex = 1

        ' The order of these three items matters, since the load routine selects them by position
        ' 0, 1 and 2 for "N", "D" and "O".
        qcmbOrphanedDed.Clear()
        qcmbOrphanedDed.AddItem("N - Leave Unchanged", "N")
        qcmbOrphanedDed.AddItem("D - Delete Orphaned, Process Others", "D")
        qcmbOrphanedDed.AddItem("O - Delete Orphaned, Do Not Process Others", "O")
        qcmbOrphanedDed.SelectedIndex = 0

        qcmbPackagesAre.Clear()
        qcmbPackagesAre.AddItem("Include", "I")
        qcmbPackagesAre.AddItem("Exclude", "X")
        qcmbPackagesAre.SelectedIndex = 0

        qcmbDeductionsAre.Clear()
        qcmbDeductionsAre.AddItem("Individual", "I")
        qcmbDeductionsAre.AddItem("Range Pairs", "R")
        qcmbDeductionsAre.SelectedIndex = 0

    End Sub
    Private Sub qbttnPaySched_Click(sender As Object, e As EventArgs) Handles qbttnPaySched.Click
        ' Substring(0, 6) needs selTree to hold at least six characters, or it throws
        ' ArgumentOutOfRangeException. Show is non-modal, so the handler returns at once, and the
        ' selection form reaches the report through _frmReport. Only the lookup type text differs
        ' between these button handlers.
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay schedule", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnPayCode_Click(sender As Object, e As EventArgs) Handles qbttnPayCode.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub
    Private Sub qbttnPayLocation_Click(sender As Object, e As EventArgs) Handles qbttnPayLocation.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay location", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnControlGroup_Click(sender As Object, e As EventArgs) Handles qbttnControlGroup.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnPackageCode_Click(sender As Object, e As EventArgs) Handles qbttnPackageCode.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles qbttnPlanCode.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles qbttnLevelCode.Click
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Sub qbttnDeductions_Click(sender As Object, e As EventArgs) Handles qbttnDeductions.Click
        ' Same pattern as the other lookups, with the type text "deductions".
        Dim selectbox As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "deductions", "") With {._frmReport = frmReport}
        selectbox.Show()
    End Sub

    Private Shared Function GetDate(myDate As Date) As String
        'used to format Text so entered date will be inserted in date
        'chars properly on screen
        Dim tmpdate As String = ""

        ' 12/31/1899 is treated as no date and yields ten spaces, the same width as a filled
        ' "MM/DD/YYYY" value.
        If myDate = #12/31/1899# Then
            tmpdate = "          "
            Return tmpdate
        End If
        ' Month and day are zero-padded to two digits, so a month of 3 becomes "03" while a day of
        ' 15 stays "15".
        If myDate.Month.ToString.Length < 2 Then tmpdate &= "0" & myDate.Month.ToString Else tmpdate &= myDate.Month.ToString
        tmpdate &= "/"
        If myDate.Day.ToString.Length < 2 Then tmpdate &= "0" & myDate.Day.ToString Else tmpdate &= myDate.Day.ToString
        tmpdate &= "/"
        ' The year is not padded, so a year below 1000 gives fewer than four digits and a shorter
        ' string.
        tmpdate &= myDate.Year.ToString

        Return tmpdate
    End Function
End Class
