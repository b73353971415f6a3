' Collects the parameters for one report run and turns them into a single fixed-width request
' string. On load, it fills the sort and run-mode lists and puts the same icon on each lookup
' button, and each button opens a master-file selection window. The shared Send method builds an
' 80-character header and appends the 143-character block that GetData reads through
' frmReport.BM0810, not Me, so that instance must be the one the user filled in. ClearField
' empties the controls and sets the run mode back to Report Only.
#Region "Imports"

Imports System.Text
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

#End Region

Public Class ucBM0810

#Region "Class Level Variable Declarations"

    Friend retrieve As String = ""

#End Region

#Region "Form Control Events"

    ''' <summary>
    ''' Filling the lists here gives GetData items to read by SelectedIndex before any request is
    ''' built.
    ''' </summary>
    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()

        'TELTANOR23 Start:  adding field level help.
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanFrom.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanNew.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        'TELTANOR23 End.
    End Sub

    ''' <summary>
    ''' Only the tags "1" and "2" reach the request, so changing the display text does not affect
    ''' the layout, but changing a tag does.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        ' Load sort options
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.SelectedIndex = 0

        ' Load run mode options
        qcmbBxRunMode.Clear()
        qcmbBxRunMode.AddItem("Update, Save Changes and Produce a Change Report", "1")
        qcmbBxRunMode.AddItem("Report Only", "2")
        ' Index 1 is "Report Only" (tag "2"), so a new run changes nothing unless the user picks
        ' the update mode.
        qcmbBxRunMode.SelectedIndex = 1

    End Sub

#End Region

#Region "Master File Selection"

    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
        ' Substring(0, 6) throws if selTree is shorter than six characters. The label string tells
        ' the selection form which list to show. Show is modeless, so this handler returns at
        ' once.
        Dim s As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "") With {._frmReport = frmReport}
        s.Show()
    End Sub

    Private Sub qbttnPackageCode_Click(sender As Object, e As EventArgs) Handles qbttnPackageCode.Click
        Dim s As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "") With {._frmReport = frmReport}
        s.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim s As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "") With {._frmReport = frmReport}
        s.Show()
    End Sub

    Private Sub qbttnPlanCodeFrom_Click(sender As Object, e As EventArgs) Handles qbttnPlanFrom.Click
        Dim s As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code from", "") With {._frmReport = frmReport}
        s.Show()
    End Sub

    Private Sub qbttnPlanCodeNew_Click(sender As Object, e As EventArgs) Handles qbttnPlanNew.Click
        Dim s As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code new", "") With {._frmReport = frmReport}
        s.Show()
    End Sub

#End Region

#Region "Request Formats"

    ''' <summary>
    ''' Field widths add up to 143: title 30, sort 1, run mode 1, filler 1, ten plan pairs at 4+4,
    ''' then five each of bargaining unit, benefit status and package code at 2. Any added or
    ''' widened field moves every later offset.
    ''' </summary>
    Private Function GetData() As String
        Dim sData As New StringBuilder(4000)

        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBxRpTitle.Text, 30, " "c, True))
        ' The tag of the selected item is sent, not its text, so "Employee Name" goes out as "2"
        ' at offset 30.
        sData.Append(GetFixedLengthString(frmReport.BM0810.qcmbBxSort.ListItemTag(frmReport.BM0810.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qcmbBxRunMode.ListItemTag(frmReport.BM0810.qcmbBxRunMode.SelectedIndex).ToString, 1, " "c, True))
        ' The filler at offset 32 makes the plan block start at offset 33.
        sData.Append(Space(1))

        ' Plan-from and plan-to boxes alternate pair by pair and fill offsets 33 through 112.
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan1.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo1.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan2.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo2.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan3.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo3.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan4.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo4.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan5.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo5.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan6.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo6.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan7.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo7.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan8.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo8.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan9.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo9.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlan10.Text, 4, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPlanTo10.Text, 4, " "c, True))

        ' Bargaining units take offsets 113 through 122.
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBU1.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBU2.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBU3.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBU4.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBU5.Text, 2, " "c, True))

        ' Benefit statuses take offsets 123 through 132.
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBenefitStatus1.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBenefitStatus2.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBenefitStatus3.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBenefitStatus4.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtBenefitStatus5.Text, 2, " "c, True))

        ' Package codes take offsets 133 through 142, which ends the block.
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPackageCode1.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPackageCode2.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPackageCode3.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPackageCode4.Text, 2, " "c, True))
        sData.Append(GetFixedLengthString(frmReport.BM0810.qtxtPackageCode5.Text, 2, " "c, True))
        Return sData.ToString
    End Function

    ''' <summary>
    ''' The result goes back through the ByRef msgSend. The header is 2+3+4+4 characters, then 37
    ''' spaces, then the 30-character name string, so the data starts at offset 80 and the full
    ''' message is 223 characters. PadLeft only widens, so a user id longer than 3 would shift
    ''' everything after it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim lcTrancode As String = "00"
        ' For example, a user value "7" becomes "007".
        Dim lcUserId As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim lcYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim lcSiteId As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim lcDbname As String = "bm0815st" & ".!pjsch" & ".!pact" & "         "
        ' Send is Shared, so it has no Me and reads the form instance through frmReport.
        Dim lcData As String = frmReport.BM0810.GetData()

        msgSend = lcTrancode & lcUserId & lcYear & lcSiteId & Space(37) & lcDbname & lcData
    End Sub

    ''' <summary>
    ''' Backspace passes through, and any other non-digit key is swallowed by setting it to
    ''' NullChar. Only the five bargaining unit boxes are wired to this handler.
    ''' </summary>
    Private Sub qtbMF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If
    End Sub

#End Region

#Region "Clear Controls"

    Public Sub ClearField()
        modGlobal.ClearControls2(Controls)
        ' ClearControls2 picks index 0, the update run; Clear goes back to "Report Only".
        qcmbBxRunMode.SelectedIndex = 1
    End Sub

#End Region

End Class
