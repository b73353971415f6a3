' Collects the selection criteria for one report and turns them into a fixed-width request
' message. On load it fills the dropdowns with fixed choices and sets the lookup-button icons.
' Each lookup button opens a master-file selection form tied to frmReport. Send is shared, so it
' reads the criteria from the frmReport.BM0270 instance rather than from Me. It adds an
' 80-character header to the string that GetData builds from that instance's fields. The BU and RC
' text boxes accept only digits and backspace.
Option Explicit On

Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase

Public Class ucBM0270
    Inherits System.Windows.Forms.UserControl

    Private Sub ucBM0270_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The dropdowns are filled first because GetData sends their item tags, not their display
        ' text, so every combo needs items and a selection.
        LoadHardCodedDropDowns()

        'add images to buttons
        qbttnBU.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        ' All six lookup buttons use the same icon, and it is fetched and converted to a bitmap
        ' once per button.
        qbttnRC.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnBenefitStatus.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPlanCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnLevelCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnPlanRange.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()

    End Sub

    Private Sub LoadHardCodedDropDowns()
        ' Each combo is cleared before its items are added, so loading the dropdowns again does
        ' not duplicate entries.
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Employee Name", "1")
        qcmbBxSort.AddItem("Plan/Level", "2")
        qcmbBxSort.SelectedIndex = 0

        qcmbPosted.Clear()
        ' The blank first entry has the tag " ", so the default "Posted" choice sends a space,
        ' just as having no selection does in GetData.
        qcmbPosted.AddItem("", " ")
        qcmbPosted.AddItem("Yes", "Y")
        qcmbPosted.AddItem("No", "N")
        qcmbPosted.SelectedIndex = 0

        qcmbActive.Clear()
        qcmbActive.AddItem("Active", "A")
        qcmbActive.AddItem("Inactive", "I")
        qcmbActive.AddItem("Both", "B")
        qcmbActive.SelectedIndex = 0

        qcmbPremiumAmounts.Clear()
        qcmbPremiumAmounts.AddItem("Employee", "1")
        qcmbPremiumAmounts.AddItem("Employer", "2")
        qcmbPremiumAmounts.AddItem("Both", "3")
        qcmbPremiumAmounts.SelectedIndex = 0

    End Sub

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""
    Dim source As String

#Region "Call Up Other Tables"
    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
        ' Passes the first six characters of frmReport.selTree and a label for the lookup kind.
        ' Substring throws if selTree is shorter than six characters. The form opens modeless and
        ' is handed frmReport so that it can work with the report form.
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnRC_Click(sender As Object, e As EventArgs) Handles qbttnRC.Click
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles qbttnPlanCode.Click
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles qbttnLevelCode.Click
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPlanRange_Click(sender As Object, e As EventArgs) Handles qbttnPlanRange.Click
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

#End Region

    ''' <summary>
    ''' Builds MMDDYYYY by zero-padding a one-digit month and day. For example, 3 January 2024 gives
    ''' "01" &amp; "03" &amp; "2024" = "01032024". The year is not padded.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim TheDate As String = ""

        If myDate.Month.ToString.Length < 2 Then
            TheDate += "0" & myDate.Month.ToString
        Else
            TheDate += myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            TheDate += "0" & myDate.Day.ToString
        Else
            TheDate += myDate.Day.ToString
        End If

        TheDate += myDate.Year.ToString
        Return TheDate
    End Function


    ''' <summary>
    ''' Field order and widths form a positional layout, so moving or resizing a field shifts every
    ''' field after it. The requested widths are 30 for the title, 1 for sort, 5x2 for BU, 5x2 for
    ''' RC, 5x2 for benefit status, 5x(4+4) for plan/level, 4+4 for the plan range, 5x6 for vendor,
    ''' and 1 each for active, premium and posted. If each call returns exactly its width, the total
    ''' is 142 characters.
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As New System.Text.StringBuilder(4000)

        With sbData
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBxRpTitle.Text, 30, " "c, True))

            ' Sends the sort tag, "1" for employee name or "2" for plan/level, taken from the item
            ' tag rather than the visible text.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qcmbBxSort.ListItemTag(frmReport.BM0270.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBU1.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBU2.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBU3.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBU4.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBU5.Text, 2, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtRC1.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtRC2.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtRC3.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtRC4.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtRC5.Text, 2, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBenefitStatus1.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBenefitStatus2.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBenefitStatus3.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBenefitStatus4.Text, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtBenefitStatus5.Text, 2, " "c, True))

            ' Plan and level codes are interleaved in pairs (Plan1, Level1, Plan2, Level2, and so
            ' on) rather than all plans followed by all levels.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlan1.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtLevel1.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlan2.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtLevel2.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlan3.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtLevel3.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlan4.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtLevel4.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlan5.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtLevel5.Text, 4, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlanFrom.Text, 4, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtPlanTo.Text, 4, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtVendor1.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtVendor2.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtVendor3.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtVendor4.Text, 6, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qtxtVendor5.Text, 6, " "c, True))

            ' With no item selected, a single space holds this one-character position, so the
            ' premium and posted fields that follow stay where they belong.
            If frmReport.BM0270.qcmbActive.SelectedIndex < 0 Then
                .Append(" ")
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qcmbActive.ListItemTag(frmReport.BM0270.qcmbActive.SelectedIndex).ToString, 1, " "c, True))
            End If

            If frmReport.BM0270.qcmbPremiumAmounts.SelectedIndex < 0 Then
                .Append(" ")
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qcmbPremiumAmounts.ListItemTag(frmReport.BM0270.qcmbPremiumAmounts.SelectedIndex).ToString, 1, " "c, True))
            End If

            If frmReport.BM0270.qcmbPosted.SelectedIndex < 0 Then
                .Append(" ")
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.BM0270.qcmbPosted.ListItemTag(frmReport.BM0270.qcmbPosted.SelectedIndex).ToString, 1, " "c, True))
            End If

        End With

        Return sbData.ToString
    End Function

    ''' <summary>
    ''' The message is returned through the ByRef argument. Layout: "00" (2), UserDiNo (3), UserYear
    ''' (4), UserSite (4), 37 spaces, then the program field (30), which puts the GetData output at
    ''' offset 80.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sohdr As String = "00"
        ' PadLeft only widens. For example, "7" becomes "007", but a value longer than the width
        ' is kept whole and shifts everything after it.
        Dim diNo As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim userYear As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' This literal is exactly 30 characters, 21 of text plus 9 trailing spaces, and is sent as
        ' given.
        Dim program As String = "bm0270st.!pjsch.!pact         "
        ' Send is shared and cannot call GetData on Me, so it calls it on the frmReport.BM0270
        ' instance.
        Dim data As String = frmReport.BM0270.GetData

        msgSend = sohdr & diNo & userYear & site & Space(37) & program & data
    End Sub

#Region " TELTANOR Methods "

    ''' <summary>
    ''' Backspace passes through. Any other character outside "0" to "9" is replaced by the null
    ''' character, so the key inserts nothing. The BU and RC boxes are the only ones handled here.
    ''' </summary>
    Private Sub qtbAge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress, qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then e.KeyChar = ControlChars.NullChar Else Exit Sub
        End If
    End Sub

    Public Sub ClearField()
        ClearControls(tabReportSelections)
    End Sub

#End Region

End Class
