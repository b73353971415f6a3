' Holds the criteria screen for the BMI100 report. Loading sets button icons and fills the sort
' and list-type lists with fixed choices. The lookup buttons open frmMasterFileSelect windows tied
' to frmReport. Send builds the outgoing request in fixed-width fields and takes its data block
' from GetData, and both read the control as frmReport.BMI100 rather than through Me.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures

Public Class ucBMI100
    Private source As String

#Region "Properties"

    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False
    Friend retrieve As String = ""
#End Region
    Private Sub ucBMI100_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All six lookup buttons use the same icon.
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanRange.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        LoadHardCodedDropDowns()
    End Sub
    ''' <summary>
    ''' The tags set here ("1"–"4" for sort, "1"–"3" for list type) are the exact characters GetData
    ''' puts into the request. Selecting index 0 makes sure GetData always finds a selection to read
    ''' a tag from.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Employee Name", "1")
        qcmbBxSort.AddItem("Bargaining Unit/Name", "2")
        qcmbBxSort.AddItem("Benefit Status/Name", "3")
        qcmbBxSort.AddItem("List Type/Name", "4")
        qcmbBxSort.SelectedIndex = 0

        qcmbListType.Clear()
        qcmbListType.AddItem("Linked Only", "1")
        qcmbListType.AddItem("Non-Linked Only", "2")
        qcmbListType.AddItem("Both", "3")
        qcmbListType.SelectedIndex = 0
    End Sub
    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
        ' The first six characters of frmReport.selTree go to the selection form, so selTree must
        ' hold at least six characters or Substring throws. Show opens the form without blocking,
        ' and frmReport is handed over through _frmReport. The other five lookup handlers differ
        ' only in the category string.
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub

    Private Sub qbttnRC_Click(sender As Object, e As EventArgs) Handles qbttnRC.Click
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles qbttnPlanCode.Click
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub

    Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles qbttnLevelCode.Click
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub

    Private Sub qbttnPlanRange_Click(sender As Object, e As EventArgs) Handles qbttnPlanRange.Click
        Dim _form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
        _form._frmReport = frmReport
        _form.Show()
    End Sub
    ''' <summary>
    ''' The finished message comes back through the ByRef msgSend, not a return value. Because the
    ''' method is Shared, it reads the screen through frmReport.BMI100.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sSendHeader As String 'PARAM #1
        Dim sdino As String 'PARAM #2
        Dim ssuyr As String 'PARAM #3
        Dim ssusite As String 'PARAM #4

        Dim sSendFormat As String 'PARAM #5
        Dim SendFiller As String 'PARAM #6
        Dim SedingData As String 'PARAM #7

        Dim counter As Integer

        'Start of parameters
        sSendHeader = "00"
        ' PadLeft only adds zeros and never shortens, so a value longer than its width shifts
        ' every later field. For example, a UserDiNo of "7" becomes "007".
        sdino = TELTANORClass.UserDiNo.PadLeft(3, "0")
        ssuyr = TELTANORClass.UserYear.PadLeft(4, "0")
        ssusite = TELTANORClass.UserSite.PadLeft(4, "0")

        sSendFormat = "bmi100st.!pjsch.!pact         "
        SendFiller = ""
        ' Header, division, year and site take 2+3+4+4 = 13 characters when each value fits its
        ' width. These 37 spaces bring the prefix to 50 before the format block.
        For counter = 1 To 37
            SendFiller &= " "
        Next
        SedingData = frmReport.BMI100.GetData

        msgSend = sSendHeader & sdino & ssuyr & ssusite & SendFiller & sSendFormat & SedingData

    End Sub
    ''' <summary>
    ''' The record is purely positional. The title takes 30 characters and each sort or list-type
    ''' tag takes one. The ten bargaining-unit and report-code boxes take 2 each, the five status
    ''' boxes 2 each, the twelve plan, level and range boxes 4 each, and the five vendor boxes 6
    ''' each. PadRight and PadLeft never truncate, so an over-long entry moves every field after it.
    ''' </summary>
    Private Function GetData() As String
        Dim ts As String = ""

        ts = frmReport.BMI100.qtxtBxRpTitle.Text.PadRight(30, " ")
        ts &= frmReport.BMI100.qcmbBxSort.ListItemTag(frmReport.BMI100.qcmbBxSort.SelectedIndex).ToString
        ts &= frmReport.BMI100.qcmbListType.ListItemTag(frmReport.BMI100.qcmbListType.SelectedIndex).ToString
        ts &= frmReport.BMI100.qtxtBU1.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBU2.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBU3.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBU4.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBU5.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtRC1.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtRC2.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtRC3.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtRC4.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtRC5.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBenefitStatus1.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBenefitStatus2.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBenefitStatus3.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBenefitStatus4.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtBenefitStatus5.Text.PadRight(2, " ")
        ts &= frmReport.BMI100.qtxtPlan1.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtLevel1.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlan2.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtLevel2.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlan3.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtLevel3.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlan4.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtLevel4.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlan5.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtLevel5.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlanFrom.Text.PadRight(4, " ")
        ts &= frmReport.BMI100.qtxtPlanTo.Text.PadRight(4, " ")
        ' Vendors are right-aligned, unlike the fields above. For example, "123" becomes "   123".
        ts &= frmReport.BMI100.qtxtVendor1.Text.PadLeft(6, " ")
        ts &= frmReport.BMI100.qtxtVendor2.Text.PadLeft(6, " ")
        ts &= frmReport.BMI100.qtxtVendor3.Text.PadLeft(6, " ")
        ts &= frmReport.BMI100.qtxtVendor4.Text.PadLeft(6, " ")
        ts &= frmReport.BMI100.qtxtVendor5.Text.PadLeft(6, " ")

        Return ts
    End Function
    Public Sub ClearField()

        ' Clearing is handed to ClearControls2 with this control's own Controls collection.
        Call ClearControls2(Me.Controls)

    End Sub

    ''' <summary>
    ''' Only the bargaining-unit and report-code boxes are wired to this handler. Backspace is let
    ''' through so digits can still be deleted.
    ''' </summary>
    Private Sub qtxtMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress, qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            ' The check compares characters by code order, so only '0' through '9' are left as
            ' typed.
            If (e.KeyChar < "0" Or e.KeyChar > "9") Then
                e.KeyChar = ""
            End If
        End If
    End Sub
End Class
