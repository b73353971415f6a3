' Sets up a report-options panel and opens lookup windows from it. On load it fills the fixed
' option lists, clears the start date and gives the eight lookup buttons the same
' chart-of-accounts icon. Each lookup button opens a non-modal frmMasterFileSelect window. It
' passes the first six characters of frmReport.selTree and a category label, and hands the window
' the same frmReport reference. GetDate turns a DateTime into an unseparated month-day-year
' string.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Partial Public Class ucBM0850
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The option lists are filled before anything else, so each combo box has its entries and
    ''' default selection when the control first appears.
    ''' </summary>
    Private Sub ucBM0850_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' load the hard coded drop downs
        LoadHardCodedDropDowns()
        qdateStart.ClearDate()

        ' assign the images
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageLevel.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanRange.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

    End Sub

    ''' <summary>
    ''' Each list is cleared before its items are added, so calling this again replaces the entries
    ''' rather than duplicating them. The second argument of AddItem is the code value kept behind
    ''' each visible label.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        ' populate sort
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.SelectedIndex = 0

        ' populate mode
        qcmbBxRunMode.Clear()
        qcmbBxRunMode.AddItem("Update, Save Changes and Produce a Change Report", "1")
        qcmbBxRunMode.AddItem("Report Only", "2")
        ' Index 1 is "Report Only", so the update-and-save mode runs only if the user picks it
        ' explicitly.
        qcmbBxRunMode.SelectedIndex = 1

        'populate all plans
        qcmbAllPlans.Clear()
        ' The blank first entry carries a single-space value and is the default, so it differs
        ' from both the "Y" and "N" codes. The three yes/no lists below follow the same pattern.
        qcmbAllPlans.AddItem("", " ")
        qcmbAllPlans.AddItem("Yes", "Y")
        qcmbAllPlans.AddItem("No", "N")
        qcmbAllPlans.SelectedIndex = 0

        'populate Section 125 yes/no
        qcmbSection125.Clear()
        qcmbSection125.AddItem("", " ")
        qcmbSection125.AddItem("Yes", "Y")
        qcmbSection125.AddItem("No", "N")
        qcmbSection125.SelectedIndex = 0

        'populate primary yes/no
        qcmbPrimary.Clear()
        qcmbPrimary.AddItem("", " ")
        qcmbPrimary.AddItem("Yes", "Y")
        qcmbPrimary.AddItem("No", "N")
        qcmbPrimary.SelectedIndex = 0

        'populate cobra yes/no
        qcmbCobra.Clear()
        qcmbCobra.AddItem("", " ")
        qcmbCobra.AddItem("Yes", "Y")
        qcmbCobra.AddItem("No", "N")
        qcmbCobra.SelectedIndex = 0

    End Sub

    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
        ' Substring(0, 6) requires frmReport to be set and selTree to hold at least six
        ' characters, or this line throws. The other seven handlers share this pattern and differ
        ' only in the category label.
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        ' The report form is assigned before Show, so the window has its reference from the moment
        ' it is displayed. Show is non-modal, so this handler returns straight away.
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnRC_Click(sender As Object, e As EventArgs) Handles qbttnRC.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnPackageCode_Click(sender As Object, e As EventArgs) Handles qbttnPackageCode.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnPackageLevel_Click(sender As Object, e As EventArgs) Handles qbttnPackageLevel.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package level code", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles qbttnPlanCode.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles qbttnLevelCode.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        myfrm._frmReport = frmReport
        myfrm.Show()
    End Sub
    Private Sub qbttnPlanRange_Click(sender As Object, e As EventArgs) Handles qbttnPlanRange.Click
        Dim myfrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
        myfrm._frmReport = frmReport
        myfrm.Show()

    End Sub

    ''' <summary>
    ''' Builds MMDDYYYY with no separators. For example, 5 March 2024 gives "03" + "05" + "2024" =
    ''' "03052024".
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String

        Dim date0 As String = ""

        ' A one-digit month gets a leading zero, so the month part is always two characters.
        If myDate.Month.ToString.Length < 2 Then
            date0 = date0 & "0" & myDate.Month.ToString
        Else
            date0 = date0 & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            date0 = date0 & "0" & myDate.Day.ToString
        Else
            date0 = date0 & myDate.Day.ToString
        End If
        ' The year is appended without padding, so a year below 1000 makes the string shorter than
        ' eight characters.
        date0 = date0 & myDate.Year.ToString

        Return date0
    End Function

End Class
