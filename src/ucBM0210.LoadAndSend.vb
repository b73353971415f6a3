' Sets up a report option panel and builds the request string sent for it. On load it clears the
' plan cutoff date, gives the six lookup buttons the same icon and fills the fixed dropdowns with
' their defaults. Each lookup button opens a master file selection form tied to the shared
' frmReport and its current tree selection. The shared Send routine reads nothing from the control
' instance; it joins user context values into a fixed-width header and appends the grid data from
' frmReport.BM0210.GetData.
Imports QSSSystem.QSSNetBase

Partial Public Class ucBM0210
	Inherits System.Windows.Forms.UserControl

	Friend WithEvents QssLabel41 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel40 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel39 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel38 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel8 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel10 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel16 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel43 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel24 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel11 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel19 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel21 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel26 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel29 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel30 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel34 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel35 As QSSSystem.GUI.Controls.QSSLabel
	Friend WithEvents QssLabel32 As QSSSystem.GUI.Controls.QSSLabel

#Region " Initialize UserControl "

	''' <summary>
	''' The dropdowns are filled last, after the date is cleared and the icons are set, so each
	''' combo ends on its default index 0.
	''' </summary>
	Private Sub ucBM0210_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		qdatePlanCutoff.ClearDate()

		' Each button fetches the icon and converts it to its own bitmap, so changing one icon
		' name affects only that button.
		qbttnBU.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap()
		qbttnRC.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
		qbttnBenefitStatus.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
		qbttnPlanCode.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
		qbttnLevelCode.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
		qbttnPlanRange.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap

		LoadHardCodedDropDowns()

	End Sub

#End Region

#Region "Populate Dropdowns"

	''' <summary>
	''' Each combo is cleared before items are added, so calling this again does not duplicate
	''' entries. The sort combo stores values "1" to "4" and starts on "1". The four Yes/No combos
	''' start on a blank entry whose value is a single space. The two print combos have no blank and
	''' default to "Y".
	''' </summary>
	Private Sub LoadHardCodedDropDowns()
		qcmbBxSort.Clear()
		qcmbBxSort.AddItem("Bargaining Unit", "1")
		qcmbBxSort.AddItem("Employee Name", "2")
		qcmbBxSort.AddItem("Plan Code", "3")
		qcmbBxSort.AddItem("Benefit Status", "4")
		qcmbBxSort.SelectedIndex = 0

		qcmbSection125.Clear()
		qcmbSection125.AddItem("", " ")
		qcmbSection125.AddItem("Yes", "Y")
		qcmbSection125.AddItem("No", "N")
		qcmbSection125.SelectedIndex = 0

		qcmbPrimary.Clear()
		qcmbPrimary.AddItem("", " ")
		qcmbPrimary.AddItem("Yes", "Y")
		qcmbPrimary.AddItem("No", "N")
		qcmbPrimary.SelectedIndex = 0

		qcmbCobra.Clear()
		qcmbCobra.AddItem("", " ")
		qcmbCobra.AddItem("Yes", "Y")
		qcmbCobra.AddItem("No", "N")
		qcmbCobra.SelectedIndex = 0

		qcmbPosted.Clear()
		qcmbPosted.AddItem("", " ")
		qcmbPosted.AddItem("Yes", "Y")
		qcmbPosted.AddItem("No", "N")
		qcmbPosted.SelectedIndex = 0

		qcmbPrintTotals.Clear()
		qcmbPrintTotals.AddItem("Yes", "Y")
		qcmbPrintTotals.AddItem("No", "N")
		qcmbPrintTotals.SelectedIndex = 0

		qcmbPrintDependents.Clear()
		qcmbPrintDependents.AddItem("Yes", "Y")
		qcmbPrintDependents.AddItem("No", "N")
		qcmbPrintDependents.SelectedIndex = 0

	End Sub

#End Region

#Region " Navigation "

	''' <summary>
	''' Passes the first six characters of frmReport.selTree and a lookup label; Substring throws if
	''' selTree is shorter than six characters. The form is shown modeless, so this handler returns
	''' at once and gets no result back.
	''' </summary>
	Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
		' Display master file records when appropriate button is clicked
		Dim frmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
		frmMaster._frmReport = frmReport
		frmMaster.Show()
	End Sub

	''' <summary>
	''' Follows the bargaining unit lookup with "report code" as the label; the four handlers below
	''' differ only in their label.
	''' </summary>
	Private Sub qbttnRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRC.Click
		' Display master file records when appropriate button is clicked
		Dim frmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
		frmMaster._frmReport = frmReport
		frmMaster.Show()
	End Sub


	Private Sub qbttnBenefitStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
		' Display master file records when appropriate button is clicked
		Dim FrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
		FrmMaster._frmReport = frmReport
		FrmMaster.Show()
	End Sub
	Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanCode.Click
		' Display master file records when appropriate button is clicked
		Dim FrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
		FrmMaster._frmReport = frmReport
		FrmMaster.Show()
	End Sub
	Private Sub qbttnLevelCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLevelCode.Click
		' Display master file records when appropriate button is clicked
		Dim FrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
		FrmMaster._frmReport = frmReport
		FrmMaster.Show()
	End Sub
	Private Sub qbttnPlanRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanRange.Click
		' Display master file records when appropriate button is clicked
		Dim FrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
		FrmMaster._frmReport = frmReport
		FrmMaster.Show()
	End Sub

#End Region

#Region " Send "

	''' <summary>
	''' Hands back the message through the ByRef argument, not a return value. Example: district
	''' "7", year "24" and site "12" give "00" + "007" + "0024" + "0012", then 37 spaces, so the
	''' identifier starts at position 51. PadLeft never truncates, so a longer value shifts every
	''' later field.
	''' </summary>
	Public Shared Sub Send(ByRef msgSend As String)
		Dim vRTCod As String = "00"
		Dim intDistrict As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
		Dim intFy As String = QSSClass.UserYear.PadLeft(4, "0"c)
		Dim intLocation As String = QSSClass.UserSite.PadLeft(4, "0"c)
		Dim vPrnId As String = "bm0210st.!pjsch.!pact         "
		Dim strBlank As String = ""
		Dim intI As Integer
		' Builds the 37-space filler one character at a time; the count fixes where the identifier
		' starts.
		For intI = 1 To 37
			strBlank = strBlank + " "
		Next

		' The grid data goes last, so its length does not move any header field.
		Dim msgGrid As String = frmReport.BM0210.GetData()

		msgSend = vRTCod + intDistrict + intFy + intLocation + strBlank + vPrnId + msgGrid

	End Sub

#End Region

End Class
