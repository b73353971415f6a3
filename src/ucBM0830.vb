' Collects the options for the BM0830 report and turns them into one fixed-layout request string.
' On load the sort and run-mode lists are filled and the lookup buttons get their icons. Each
' lookup button opens a master-file selection form tied to frmReport. Send builds a header from
' the user's number, year and site, appends a fixed process string, then the field block from
' GetData. GetData and Send read every control through frmReport.BM0830 rather than Me, so the
' values come from that shared instance.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports RalviDor.frmMasterFileSelect
Imports System.Text

Public Class ucBM0830

    Friend retrieve As String = ""

    Private Sub ucBM0830_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanFrom.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanAdd.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub

    ''' <summary>
    ''' The item tags, not the captions, go into the request: "1" or "2" for sort and for run mode.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.SelectedIndex = 0


        qcmbBxRunMode.Clear()
        qcmbBxRunMode.AddItem("Update, Save Changes and Produce a Change Report", "1")
        qcmbBxRunMode.AddItem("Report Only", "2")
        ' Index 1 is "Report Only", so the default run does not save changes; ClearField restores
        ' the same default.
        qcmbBxRunMode.SelectedIndex = 1

    End Sub


    ''' <summary>
    ''' Each lookup handler passes the first six characters of frmReport.selTree, so selTree must
    ''' hold at least six characters or Substring throws. The lowercase text picks which list to
    ''' show, and _frmReport tells the form which report to work with.
    ''' </summary>
    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        ' Call up the Bargaining unit
        Dim f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        f._frmReport = frmReport
        f.Show()
    End Sub

    Private Sub qbttnPackageCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageCode.Click
        ' Call up the Package Code
        Dim f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
        f._frmReport = frmReport
        f.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
        ' Call up the Benefit Status
        Dim f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        f._frmReport = frmReport
        f.Show()
    End Sub

    Private Sub qbttnPlanCodeFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanFrom.Click
        ' Call up the Plan Code From
        Dim f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code from", "")
        f._frmReport = frmReport
        f.Show()
    End Sub


    Private Sub qbttnPlanCodeAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanAdd.Click
        ' Call up the Plan Code Add
        Dim f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code add", "")
        f._frmReport = frmReport
        f.Show()
    End Sub


    ''' <summary>
    ''' Builds the parameter block field by field in a fixed order. The receiver finds each field by
    ''' position, so the order and widths must not change unless the receiver changes with them. The
    ''' widths asked for sum to 143 characters: 30 + 1 + 1, a 1-space filler, twenty plan fields of
    ''' 4, then fifteen code fields of 2.
    ''' </summary>
    Private Function GetData() As String
        Dim ms As New Text.StringBuilder(4000)

        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBxRpTitle.Text, 30, " ", True))
        ' Writes the selected item's tag, so sorting by Employee Name yields "2".
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qcmbBxSort.ListItemTag(frmReport.BM0830.qcmbBxSort.SelectedIndex).ToString, 1, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qcmbBxRunMode.ListItemTag(frmReport.BM0830.qcmbBxRunMode.SelectedIndex).ToString, 1, " ", True))
        ' One-space filler that keeps the plan fields at their fixed offsets.
        ms.Append(Space(1))

        ' Ten plan pairs, each as a 4-character start field followed by its 4-character qtxtPlanTo
        ' partner, in the order pair 1 through pair 10.
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan1.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo1.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan2.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo2.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan3.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo3.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan4.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo4.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan5.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo5.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan6.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo6.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan7.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo7.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan8.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo8.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan9.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo9.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlan10.Text, 4, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPlanTo10.Text, 4, " ", True))
        ' Five bargaining units, then five benefit statuses, then five package codes, each 2
        ' characters wide.
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBU1.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBU2.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBU3.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBU4.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBU5.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBenefitStatus1.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBenefitStatus2.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBenefitStatus3.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBenefitStatus4.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtBenefitStatus5.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPackageCode1.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPackageCode2.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPackageCode3.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPackageCode4.Text, 2, " ", True))
        ms.Append(CoreRoutines.GetFixedLengthString(frmReport.BM0830.qtxtPackageCode5.Text, 2, " ", True))
        Return ms.ToString

    End Function


    ''' <summary>
    ''' Shared so it can be called without an instance; the finished message comes back through the
    ''' ByRef msgSend argument.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msgHeader As String = "00"
        ' PadLeft only pads and never shortens, so user number "7" becomes "007", while a longer
        ' value keeps its full length and shifts every later field.
        Dim DINO As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim DIYR As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim SITE As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim PROCESS As String = "bm0835st.!pjsch.!pact         "
        Dim DATA As String = frmReport.BM0830.GetData()
        ' The header is "00", 3 digits, 4 digits, 4 digits and 37 spaces, 50 characters in all
        ' before PROCESS, when each padded value fits its width.
        msgSend = msgHeader & DINO & DIYR & SITE & Space(37) & PROCESS & DATA
    End Sub


    ''' <summary>
    ''' Lets only the digits 0 to 9 and Backspace into the bargaining-unit boxes.
    ''' </summary>
    Private Sub qtbMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress
        If e.KeyChar <> vbBack Then
            If (e.KeyChar < "0") Or (e.KeyChar > "9") Then
                ' Replacing the character with Chr(0) keeps the key from entering any text.
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The run mode is set after the controls are cleared so that the form returns to "Report Only"
    ''' and not to an update run.
    ''' </summary>
    Public Sub ClearField()
        ClearControls2(Controls)
        qcmbBxRunMode.SelectedIndex = 1
    End Sub

End Class
