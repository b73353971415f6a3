' Collects the settings for one batch request and turns them into a single fixed-layout text
' record through Send, which hands the record back in its ByRef argument. Change handlers copy
' control values into private fields as the user edits: the twenty group codes in lvGpGet, the
' three dates and the reset code. Send reads those fields together with some controls directly.
' Load and ClearField put the controls back to the same defaults, and the All / Include / Exclude
' radio buttons decide whether the twenty group boxes can be edited.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.QSSNETShared.TELTANORGlobal
Imports TELTANORSystem.GUI.Controls
Public Class ucABT920

#Region "Attributes"

	''' <summary>
	''' Holds the text of qtxtBx0 through qtxtBx19 by index, kept in step by their TextChanged
	''' handlers; all twenty start empty, so Send writes two spaces for each until a box is filled.
	''' </summary>
	Private lvGpGet() As String = {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}
	''' <summary>
	''' Set only by the pickers' ValueChanged handlers, so if a handler never ran, Send formats the
	''' default Date value instead of what the picker shows.
	''' </summary>
	Private resetDate, ctlDate As Date
	Private terminateEmp As String
	''' <summary>
	''' One character sent as-is: "M", "E" or "B" from the radio buttons, or a single space when
	''' none is chosen.
	''' </summary>
	Private resetCode As String
	''' <summary>
	''' Recomputed in Send from the Create radio button, so its earlier value never reaches the
	''' record.
	''' </summary>
	Private balFlag As String
	Private deleteDate As Date

#End Region

#Region "Leave Groups getter and setter"

	''' <summary>
	''' Bx0 through Bx19 expose the designer text boxes to outside code; because the TextChanged
	''' handlers use Handles, assigning a new box through a setter moves those handlers to the new
	''' box.
	''' </summary>
	Public Property Bx0() As TextBox
		Get
			Return qtxtBx0
		End Get
		Set(ByVal value As TextBox)
			qtxtBx0 = value
		End Set
	End Property

	Public Property Bx1() As TextBox
		Get
			Return qtxtBx1
		End Get
		Set(ByVal value As TextBox)
			qtxtBx1 = value
		End Set
	End Property

	Public Property Bx2() As TextBox
		Get
			Return qtxtBx2
		End Get
		Set(ByVal value As TextBox)
			qtxtBx2 = value
		End Set
	End Property

	Public Property Bx3() As TextBox
		Get
			Return qtxtBx3
		End Get
		Set(ByVal value As TextBox)
			qtxtBx3 = value
		End Set
	End Property

	Public Property Bx4() As TextBox
		Get
			Return qtxtBx4
		End Get
		Set(ByVal value As TextBox)
			qtxtBx4 = value
		End Set
	End Property

	Public Property Bx5() As TextBox
		Get
			Return qtxtBx5
		End Get
		Set(ByVal value As TextBox)
			qtxtBx5 = value
		End Set
	End Property

	Public Property Bx6() As TextBox
		Get
			Return qtxtBx6
		End Get
		Set(ByVal value As TextBox)
			qtxtBx6 = value
		End Set
	End Property

	Public Property Bx7() As TextBox
		Get
			Return qtxtBx7
		End Get
		Set(ByVal value As TextBox)
			qtxtBx7 = value
		End Set
	End Property

	Public Property Bx8() As TextBox
		Get
			Return qtxtBx8
		End Get
		Set(ByVal value As TextBox)
			qtxtBx8 = value
		End Set
	End Property

	Public Property Bx9() As TextBox
		Get
			Return qtxtBx9
		End Get
		Set(ByVal value As TextBox)
			qtxtBx9 = value
		End Set
	End Property

	Public Property Bx10() As TextBox
		Get
			Return qtxtBx10
		End Get
		Set(ByVal value As TextBox)
			qtxtBx10 = value
		End Set
	End Property

	Public Property Bx11() As TextBox
		Get
			Return qtxtBx11
		End Get
		Set(ByVal value As TextBox)
			qtxtBx11 = value
		End Set
	End Property

	Public Property Bx12() As TextBox
		Get
			Return qtxtBx12
		End Get
		Set(ByVal value As TextBox)
			qtxtBx12 = value
		End Set
	End Property

	Public Property Bx13() As TextBox
		Get
			Return qtxtBx13
		End Get
		Set(ByVal value As TextBox)
			qtxtBx13 = value
		End Set
	End Property

	Public Property Bx14() As TextBox
		Get
			Return qtxtBx14
		End Get
		Set(ByVal value As TextBox)
			qtxtBx14 = value
		End Set
	End Property

	Public Property Bx15() As TextBox
		Get
			Return qtxtBx15
		End Get
		Set(ByVal value As TextBox)
			qtxtBx15 = value
		End Set
	End Property

	Public Property Bx16() As TextBox
		Get
			Return qtxtBx16
		End Get
		Set(ByVal value As TextBox)
			qtxtBx16 = value
		End Set
	End Property

	Public Property Bx17() As TextBox
		Get
			Return qtxtBx17
		End Get
		Set(ByVal value As TextBox)
			qtxtBx17 = value
		End Set
	End Property

	Public Property Bx18() As TextBox
		Get
			Return qtxtBx18
		End Get
		Set(ByVal value As TextBox)
			qtxtBx18 = value
		End Set
	End Property

	Public Property Bx19() As TextBox
		Get
			Return qtxtBx19
		End Get
		Set(ByVal value As TextBox)
			qtxtBx19 = value
		End Set
	End Property

#End Region

#Region "Methods"

	''' <summary>
	''' Sets the defaults that ClearField also restores: reset-through date at fiscal year end,
	''' control date at the start of the next fiscal year, first item of each combo box, the "N"
	''' create option and Include mode.
	''' </summary>
	Private Sub ucABT920_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
		'Initialize the form
		'reset the reset through date to the fiscal year end date
		qdtpResetDate.Value = modGlobal.FiscalYearEndDate(TELTANORClass.UserYear)
		'set the control date to the first day if the next fiscal yr
		qdtpControlDate.Value = modGlobal.FiscalYearBegDate(CStr(CInt(TELTANORClass.UserYear) + 1))
		qdtpDeleteDate.ClearDate()
		qcmbBxReport.SelectedIndex = 0
		qcmbBxSort.SelectedIndex = 0
		qcmbBxDetail.SelectedIndex = 0
		qrdBttnCreateN.Checked = True
		qbttnLvGp.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
		qrdBttnInclude.Checked = True
		' None of the reset-code radio buttons is checked at start, so the code field must be
		' given its blank value here.
		resetCode = " "
	End Sub
	Private Sub qbttnLvGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLvGp.Click
		' Passes the first six characters of frmReport.selTree, so Substring throws if that string
		' is shorter than six; Show does not block, so this handler returns at once.
		Dim myfrmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "")
		myfrmMasterFileSelect._frmReport = frmReport
		myfrmMasterFileSelect.Show()
	End Sub

	''' <summary>
	''' Builds the record as fixed blocks: a header, then block 1 ("2M" and dates/flags) padded to
	''' 80, block 2 ("LG" and groups) padded to 100, block 3 ("2R" and report options) padded to 80;
	''' the blank loops' bounds are the column where padding starts and the block width.
	''' </summary>
	Friend Sub Send(ByRef msgSend As String)
		Dim ctr As Integer
		Dim mtCommCd As String = "02"
		Dim mtProdCd As String = TELTANORClass.UserDiNo
		Dim mtYear As String = TELTANORClass.UserYear
		Dim mtSite As String = TELTANORClass.UserSite
		Dim mtProgram As String = "2MLG2R"
		Dim BlankStr As String = ""
		' Seventeen passes of two spaces give 34 blanks after the program code.
		For ctr = 1 To 17
			BlankStr &= "  "
		Next ctr
		'block1
		Dim Block1 As String = "2M"
		Dim Resetdatestr As String = ""
		Dim Controldatestr As String = ""
		GetDate(resetDate, Resetdatestr)
		GetDate(ctlDate, Controldatestr)
		' Read straight from the controls here, so these two flags do not depend on the change
		' handlers having fired.
		terminateEmp = IIf(qchckBxTerm.Checked, "Y", "N").ToString
		balFlag = IIf(qrdBttnCreateN.Checked, "N", "Y").ToString
		Dim deleteDateStr As String = ""
		GetDate(deleteDate, deleteDateStr)
		Dim blankstr1 As String
		Dim block2 As String
		Dim leaveGroupInclude As String
		Dim leaveGroup As String
		Dim block3blank1 As String
		Dim block3 As String
		Dim block4 As String
		Dim frstDetailLine As String
		Dim sortOn As String
		Dim rptTitle As String
		Dim block3blank2 As String

		' When the picker shows no date, eight zeros replace the string GetDate already built; any
		' exception is swallowed and the GetDate string stays.
		Try
			If isZeroDate(qdtpDeleteDate.DateOnScreen) Then
				deleteDateStr = "00000000"
			End If
		Catch ex As Exception
		End Try
		'block2
		blankstr1 = ""
		' 30 to 80 is 51 spaces; block 1 is "2M" plus 8+8+1+1+1+8 = 29 characters, so the block
		' ends at 80.
		For ctr = 30 To 80
			blankstr1 &= " "
		Next ctr
		block2 = "LG"
		' One mode character: I, E, A, or a space when no radio button is checked.
		If qrdBttnInclude.Checked Then
			leaveGroupInclude = "I"
		ElseIf qrdBttnExclude.Checked Then
			leaveGroupInclude = "E"
		ElseIf qrdBttnAll.Checked Then
			leaveGroupInclude = "A"
		Else
			leaveGroupInclude = " "
		End If
		leaveGroup = ""
		' Each slot becomes two characters, for 40 in all: "5" becomes " 5", "AB" stays "AB",
		' empty becomes two spaces; a longer entry is appended whole and moves every later field
		' right.
		For ctr = 0 To 19
			If lvGpGet(ctr).Length > 0 Then
				If lvGpGet(ctr).Length = 1 Then
					leaveGroup &= " " & lvGpGet(ctr)
				Else
					leaveGroup &= lvGpGet(ctr)
				End If
			Else
				leaveGroup &= "  "
			End If
		Next ctr
		block3blank1 = ""
		' 44 to 100 is 57 spaces, filling block 2 ("LG" + 1 mode + 40 group characters = 43) out
		' to 100.
		For ctr = 44 To 100
			block3blank1 = block3blank1 & " "
		Next ctr
		'block3
		block3 = "2R"
		' Only the first character of each selected item's text is sent, which relies on each
		' combo box having a selection; Load and ClearField set index 0.
		block4 = qcmbBxReport.SelectedItem.ToString.Substring(0, 1)
		frstDetailLine = qcmbBxDetail.SelectedItem.ToString.Substring(0, 1)
		sortOn = qcmbBxSort.SelectedItem.ToString.Substring(0, 1)
		rptTitle = qtxtBxRpTitle.Text
		' Forces the title to exactly 30 characters: a 12-character title gets 18 trailing spaces,
		' and a 35-character one keeps its first 30.
		If rptTitle.Length <= 30 Then
			For ctr = rptTitle.Length + 1 To 30
				rptTitle &= " "
			Next
		Else
			rptTitle = rptTitle.Remove(30)
		End If
		block3blank2 = ""
		' 36 to 80 is 45 spaces; block 3 is "2R" + three codes + 30 title characters = 35, so it
		' ends at 80.
		For ctr = 36 To 80
			block3blank2 &= " "
		Next ctr

		' The order of this concatenation is the record layout; reordering a part or changing its
		' width shifts every field after it.
		msgSend = mtCommCd + mtProdCd + mtYear + mtSite + mtProgram + BlankStr + Block1 + Resetdatestr + Controldatestr + terminateEmp + resetCode + balFlag + deleteDateStr + blankstr1 + block2 + leaveGroupInclude + leaveGroup + block3blank1 + block3 + block4 + frstDetailLine + sortOn + rptTitle + block3blank2

	End Sub
	''' <summary>
	''' Appends rather than replaces, so callers pass an empty string; month and day are zero-padded
	''' to two digits, so March 7 gives "0307" followed by the year. The year is not padded, so the
	''' default Date gives "01011".
	''' </summary>
	Private Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)
		If myDate.Month.ToString.Length < 2 Then
			dateStr &= "0" & myDate.Month.ToString
		Else
			dateStr &= myDate.Month.ToString
		End If
		If myDate.Day.ToString.Length < 2 Then
			dateStr &= "0" & myDate.Day.ToString
		Else
			dateStr &= myDate.Day.ToString
		End If
		dateStr &= myDate.Year.ToString
	End Sub

	''' <summary>
	''' Each box's handler writes its text into the matching lvGpGet slot; Clear raises TextChanged
	''' on a non-empty box, so clearing a box also empties its slot.
	''' </summary>
	Private Sub qtxtBx0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx0.TextChanged
		lvGpGet(0) = qtxtBx0.Text
	End Sub

	Private Sub qtxtBx1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx1.TextChanged
		lvGpGet(1) = qtxtBx1.Text
	End Sub

	Private Sub qtxtBx2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx2.TextChanged
		lvGpGet(2) = qtxtBx2.Text
	End Sub

	Private Sub qtxtBx3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx3.TextChanged
		lvGpGet(3) = qtxtBx3.Text
	End Sub

	Private Sub qtxtBx4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx4.TextChanged
		lvGpGet(4) = qtxtBx4.Text
	End Sub

	Private Sub qtxtBx5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx5.TextChanged
		lvGpGet(5) = qtxtBx5.Text
	End Sub

	Private Sub qtxtBx6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx6.TextChanged
		lvGpGet(6) = qtxtBx6.Text
	End Sub

	Private Sub qtxtBx7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx7.TextChanged
		lvGpGet(7) = qtxtBx7.Text
	End Sub

	Private Sub qtxtBx8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx8.TextChanged
		lvGpGet(8) = qtxtBx8.Text
	End Sub

	Private Sub qtxtBx9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx9.TextChanged
		lvGpGet(9) = qtxtBx9.Text
	End Sub

	Private Sub qtxtBx10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx10.TextChanged
		lvGpGet(10) = qtxtBx10.Text
	End Sub

	Private Sub qtxtBx11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx11.TextChanged
		lvGpGet(11) = qtxtBx11.Text
	End Sub

	Private Sub qtxtBx12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx12.TextChanged
		lvGpGet(12) = qtxtBx12.Text
	End Sub

	Private Sub qtxtBx13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx13.TextChanged
		lvGpGet(13) = qtxtBx13.Text
	End Sub

	Private Sub qtxtBx14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx14.TextChanged
		lvGpGet(14) = qtxtBx14.Text
	End Sub

	Private Sub qtxtBx15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx15.TextChanged
		lvGpGet(15) = qtxtBx15.Text
	End Sub

	Private Sub qtxtBx16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx16.TextChanged
		lvGpGet(16) = qtxtBx16.Text
	End Sub

	Private Sub qtxtBx17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx17.TextChanged
		lvGpGet(17) = qtxtBx17.Text
	End Sub

	Private Sub qtxtBx18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx18.TextChanged
		lvGpGet(18) = qtxtBx18.Text
	End Sub

	Private Sub qtxtBx19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBx19.TextChanged
		lvGpGet(19) = qtxtBx19.Text
	End Sub

	''' <summary>
	''' Copies the picker value into resetDate for Send; ctlDate and deleteDate are kept the same
	''' way below.
	''' </summary>
	Private Sub qdtpResetDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qdtpResetDate.ValueChanged
		resetDate = qdtpResetDate.Value
	End Sub

	Private Sub qdtpControlDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qdtpControlDate.ValueChanged
		ctlDate = qdtpControlDate.Value
	End Sub

	''' <summary>
	''' Send recomputes this flag itself, so this handler only keeps the field current between
	''' sends.
	''' </summary>
	Private Sub qchckBxTerm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qchckBxTerm.CheckedChanged
		terminateEmp = IIf(qchckBxTerm.Checked, "Y", "N").ToString
	End Sub

	''' <summary>
	''' These handlers only set a code when their button becomes checked; unchecking all three
	''' leaves the last code, which is why ClearField blanks it explicitly.
	''' </summary>
	Private Sub qrdBttnResetCodeM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnResetCodeM.CheckedChanged
		If qrdBttnResetCodeM.Checked Then resetCode = "M"
	End Sub

	Private Sub qrdBttnResetCodeE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnResetCodeE.CheckedChanged
		If qrdBttnResetCodeE.Checked Then resetCode = "E"
	End Sub

	Private Sub qrdBttnResetCodeB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnResetCodeB.CheckedChanged
		If qrdBttnResetCodeB.Checked Then resetCode = "B"
	End Sub

	Private Sub qdtpDeleteDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qdtpDeleteDate.ValueChanged
		deleteDate = qdtpDeleteDate.Value
	End Sub

	''' <summary>
	''' Restores the Load defaults, and also empties the report title and all twenty group boxes and
	''' returns to Include mode.
	''' </summary>
	Public Sub ClearField()
		qtxtBxRpTitle.Clear()

		qcmbBxReport.SelectedIndex = 0
		qcmbBxSort.SelectedIndex = 0
		qcmbBxDetail.SelectedIndex = 0

		qdtpResetDate.Value = modGlobal.FiscalYearEndDate(TELTANORClass.UserYear)
		qdtpControlDate.Value = modGlobal.FiscalYearBegDate(CStr(CInt(TELTANORClass.UserYear) + 1))
		qrdBttnResetCodeM.Checked = False
		qrdBttnResetCodeE.Checked = False
		qrdBttnResetCodeB.Checked = False
		' Required because unchecking the three buttons above does not change resetCode.
		resetCode = " "
		qchckBxTerm.Checked = False

		qrdBttnCreateN.Checked = True
		qrdBttnCreateY.Checked = False
		qdtpDeleteDate.ClearDate()

		' Clearing each box fires its TextChanged handler, which empties the matching lvGpGet slot
		' too.
		qtxtBx0.Clear()
		qtxtBx1.Clear()
		qtxtBx2.Clear()
		qtxtBx3.Clear()
		qtxtBx4.Clear()
		qtxtBx5.Clear()

		qtxtBx6.Clear()
		qtxtBx7.Clear()
		qtxtBx8.Clear()
		qtxtBx9.Clear()
		qtxtBx10.Clear()

		qtxtBx11.Clear()
		qtxtBx12.Clear()
		qtxtBx13.Clear()
		qtxtBx14.Clear()
		qtxtBx15.Clear()

		qtxtBx16.Clear()
		qtxtBx17.Clear()
		qtxtBx18.Clear()
		qtxtBx19.Clear()

		' Checking Include runs its handler, which re-enables the group boxes if All had disabled
		' them.
		qrdBttnInclude.Checked = True
		qrdBttnExclude.Checked = False
		qrdBttnAll.Checked = False
	End Sub

	''' <summary>
	''' Sort choice 1 forces detail choice 1 and locks that combo box; any other sort unlocks it but
	''' keeps whatever detail choice it holds.
	''' </summary>
	Private Sub qcmbBxSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxSort.SelectedIndexChanged
		If qcmbBxSort.SelectedIndex = 1 Then
			qcmbBxDetail.SelectedIndex = 1
			qcmbBxDetail.Enabled = False
		Else
			qcmbBxDetail.Enabled = True
		End If
	End Sub

	''' <summary>
	''' Runs when All is checked and also when it is unchecked, and clears and disables the boxes
	''' both times; only the Include and Exclude handlers enable them again.
	''' </summary>
	Private Sub qrdBttnAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnAll.CheckedChanged
		qtxtBx0.Clear()
		qtxtBx1.Clear()
		qtxtBx2.Clear()
		qtxtBx3.Clear()
		qtxtBx4.Clear()
		qtxtBx5.Clear()

		qtxtBx6.Clear()
		qtxtBx7.Clear()
		qtxtBx8.Clear()
		qtxtBx9.Clear()
		qtxtBx10.Clear()

		qtxtBx11.Clear()
		qtxtBx12.Clear()
		qtxtBx13.Clear()
		qtxtBx14.Clear()
		qtxtBx15.Clear()

		qtxtBx16.Clear()
		qtxtBx17.Clear()
		qtxtBx18.Clear()
		qtxtBx19.Clear()

		LvGpEnable(False)

	End Sub

	''' <summary>
	''' Turns all twenty group boxes, the lookup button and its label on or off together.
	''' </summary>
	Private Sub LvGpEnable(ByVal enable As Boolean)

		qtxtBx0.Enabled = enable
		qtxtBx1.Enabled = enable
		qtxtBx2.Enabled = enable
		qtxtBx3.Enabled = enable
		qtxtBx4.Enabled = enable

		qtxtBx5.Enabled = enable
		qtxtBx6.Enabled = enable
		qtxtBx7.Enabled = enable
		qtxtBx8.Enabled = enable
		qtxtBx9.Enabled = enable
		qtxtBx10.Enabled = enable

		qtxtBx11.Enabled = enable
		qtxtBx12.Enabled = enable
		qtxtBx13.Enabled = enable
		qtxtBx14.Enabled = enable
		qtxtBx15.Enabled = enable

		qtxtBx16.Enabled = enable
		qtxtBx17.Enabled = enable
		qtxtBx18.Enabled = enable
		qtxtBx19.Enabled = enable
		qbttnLvGp.Enabled = enable
		qlblLV.Enabled = enable
	End Sub

	''' <summary>
	''' Include and Exclude both make the group boxes editable again; the mode letter itself is read
	''' in Send.
	''' </summary>
	Private Sub qrdBttnInclude_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnInclude.CheckedChanged
		LvGpEnable(True)
	End Sub

	Private Sub qrdBttnExclude_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnExclude.CheckedChanged
		LvGpEnable(True)
	End Sub

#End Region

End Class
