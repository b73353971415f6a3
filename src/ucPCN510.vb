' Collects report selection criteria from the user, packs them into a fixed-width request string
' and returns that string from Send through its ByRef argument. Load sets the lookup button icons
' and empties the date, and ClearField restores every input to its defaults. The three lookup
' buttons open a master-file selection window linked to frmReport. Send and GetData read the
' controls through frmReport.PCN510 rather than the current instance, so the values sent come from
' that instance. The effective date is sent only after a key press or mouse down on the date
' control has set _InteractedWithDate.
Imports RalviDor.modGlobal
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls

Public Class ucPCN510

	Private Sub ucPCN510_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		qbtnContractType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

		qbttnControlGroup.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

		qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

		' The control starts with no date, and GetData sends blanks for it until the user touches
		' the date control.
		qdatEffective.ClearDate()

	End Sub
	''' <summary>
	''' Appends each criterion in a fixed order. Each field is cut with Left to its width and then
	''' passed to GetFixedLengthString with that width and a space as the pad character. The widths
	''' add up to 221 characters.
	''' </summary>
	Private Function GetData() As String

		Dim sbData As New System.Text.StringBuilder(2000)
		With sbData
			 
			.Append(GetFixedLengthString(frmReport.PCN510.qtxtReportTitle.Text, 30, " "c, True))
			' Left returns the whole text when it is shorter than the width, and an empty string
			' when the box is empty. A typed year of "2024" sends "20".
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtYear.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskFirstSSN.Text, 9), 9, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qcboRequest.Text, 1), 1, " "c, True))
			' The flag is read on the frmReport.PCN510 instance, because Send calls GetData there.
			' If the user never touched the date control, ten spaces are sent whatever the control
			' shows.
			If _InteractedWithDate Then
				' This exact text is treated the same as no date and is sent as blanks.
				If frmReport.PCN510.qdatEffective.Text = "12/31/1899" Then
					.Append(Microsoft.VisualBasic.Space(10))
				Else
					' A date shown as "01/05/2024" fills the ten characters exactly.
					.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qdatEffective.Text, 10), 10, " "c, True))
				End If
			Else ' no date provided
				.Append(Microsoft.VisualBasic.Space(10))
			End If
			' Only the first character of each combo's displayed text is sent, so the item texts
			' must begin with the character the request expects.
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qcboSort.Text, 1), 1, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qcboBalanceSel.Text, 1), 1, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qcboLockedSel.Text, 1), 1, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qcboLoadedSel.Text, 1), 1, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtNameFrom.Text, 20), 20, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtNameTo.Text, 20), 20, " "c, True))
			' Ten contract type slots follow, then ten pay code slots and then ten control group
			' slots, each in numbered order. An empty slot still takes its full width as padding.
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType1.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType2.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType3.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType4.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType5.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType6.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType7.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType8.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType9.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtContType10.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode1.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode2.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode3.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode4.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode5.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode6.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode7.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode8.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode9.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtPayCode10.Text, 2), 2, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp1.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp2.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp3.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp4.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp5.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp6.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp7.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp8.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp9.Text, 4), 4, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.qtxtCtrlGrp10.Text, 4), 4, " "c, True))
			' The first nine characters of each SSN box are sent in slot order.
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskSSN1.Text, 9), 9, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskSSN2.Text, 9), 9, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskSSN3.Text, 9), 9, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskSSN4.Text, 9), 9, " "c, True))
			.Append(GetFixedLengthString(Microsoft.VisualBasic.Left(frmReport.PCN510.mskSSN5.Text, 9), 9, " "c, True))
		End With

		Return sbData.ToString

	End Function

	''' <summary>
	''' Builds a header and then appends the criteria. The header is "00", the DI number zero-padded
	''' to three digits ("7" becomes "007"), the year from getFullYear, the site zero-padded to four
	''' digits ("12" becomes "0012"), 37 spaces and the procedure name. PadLeft never shortens a
	''' longer value. Any value already in msgSend is replaced.
	''' </summary>
	Public Shared Sub Send(ByRef msgSend As String)

		Dim TELTANOROrmsg As String = "00"
		Dim UserDINo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
		Dim yr1thru4 As String = getFullYear(TELTANORClass.UserYear)
		Dim UserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
		' The trailing spaces inside this literal are part of the fixed layout.
		Dim SPName As String = "pcn510st.!pjsch.!pact         "
		Dim spaces As String = ""
		' Adds one space per pass, so the loop yields exactly 37 spaces.
		For i = 1 To 37
			spaces &= " "
		Next
		Dim sbdata As String = frmReport.PCN510.GetData
		msgSend = TELTANOROrmsg & UserDINo & yr1thru4 & UserSite & spaces & SPName & sbdata

	End Sub
	''' <summary>
	''' Appends the date as MMDDYYYY to whatever dateStr already holds, so callers pass an empty
	''' string to get only the date. March 5, 2024 appends "03052024". The year is not padded, so a
	''' year below 1000 gives fewer than four digits.
	''' </summary>
	Private Shared Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)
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
	''' The combo indexes assume that the request list has at least one item and that the sort list
	''' has at least three items. The other lists need at least two items, or setting SelectedIndex
	''' throws. The date is cleared but _InteractedWithDate keeps its value.
	''' </summary>
	Public Sub ClearField()
		qtxtReportTitle.Clear()
		qtxtYear.Clear()
		mskFirstSSN.Clear()
		qcboRequest.SelectedIndex = 0
		qdatEffective.ClearDate()
		qcboSort.SelectedIndex = 2
		qcboBalanceSel.SelectedIndex = 1
		qcboLockedSel.SelectedIndex = 1
		qcboLoadedSel.SelectedIndex = 1
		qtxtNameFrom.Clear()
		qtxtNameTo.Clear()
		qtxtContType1.Clear()
		qtxtContType2.Clear()
		qtxtContType3.Clear()
		qtxtContType4.Clear()
		qtxtContType5.Clear()
		qtxtContType6.Clear()
		qtxtContType7.Clear()
		qtxtContType8.Clear()
		qtxtContType9.Clear()
		qtxtContType10.Clear()
		qtxtPayCode1.Clear()
		qtxtPayCode2.Clear()
		qtxtPayCode3.Clear()
		qtxtPayCode4.Clear()
		qtxtPayCode5.Clear()
		qtxtPayCode6.Clear()
		qtxtPayCode7.Clear()
		qtxtPayCode8.Clear()
		qtxtPayCode9.Clear()
		qtxtPayCode10.Clear()
		qtxtCtrlGrp1.Clear()
		qtxtCtrlGrp2.Clear()
		qtxtCtrlGrp3.Clear()
		qtxtCtrlGrp4.Clear()
		qtxtCtrlGrp5.Clear()
		qtxtCtrlGrp6.Clear()
		qtxtCtrlGrp7.Clear()
		qtxtCtrlGrp8.Clear()
		qtxtCtrlGrp9.Clear()
		qtxtCtrlGrp10.Clear()
		mskSSN1.Clear()
		mskSSN2.Clear()
		mskSSN3.Clear()
		mskSSN4.Clear()
		mskSSN5.Clear()
	End Sub
	Private Sub NumericKeyPressCheck(ByVal sender As System.Object,
								 ByVal e As System.Windows.Forms.KeyPressEventArgs) _
	  Handles qtxtYear.KeyPress, mskFirstSSN.KeyPress, mskSSN1.KeyPress,
			mskSSN2.KeyPress, mskSSN3.KeyPress, mskSSN4.KeyPress, mskSSN5.KeyPress

		'********************************************************
		' allow only numerical values or backspace
		'********************************************************
		If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
			' Character codes 48 to 57 are the digits '0' to '9'. Every other key press is marked
			' handled and dropped.
			e.Handled = True
		End If
		' Backspace (code 8) falls below the digit range, so it is re-enabled here after the check
		' above blocked it.
		If Asc(e.KeyChar) = Keys.Back Then
			e.Handled = False
		End If


	End Sub

	''' <summary>
	''' Only the date control's KeyPress and MouseDown handlers set this to True, and nothing shown
	''' resets it. GetData checks it to choose between the date text and blanks.
	''' </summary>
	Private _InteractedWithDate As Boolean = False
	Public Sub New()

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

	End Sub


    Private Sub qbttnControlGroup_Click(sender As System.Object, e As System.EventArgs) Handles qbttnControlGroup.Click
        ' Substring(0, 6) throws if selTree is shorter than six characters. The window gets the
        ' report form through _frmReport, and Show opens it modelessly, so this handler returns at
        ' once.
        Dim frm As New RalviDor.frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        With frm
            ._frmReport = frmReport
        End With
        frm.Show()

    End Sub
    Private Sub qbttnPayCode_Click(sender As System.Object, e As System.EventArgs) Handles qbttnPayCode.Click
        ' Same lookup as the control group button, but for pay codes.
        Dim frm As New RalviDor.frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        With frm
            ._frmReport = frmReport
        End With
        frm.Show()
    End Sub
    Private Sub qbtnContractType_Click(sender As System.Object, e As System.EventArgs) Handles qbtnContractType.Click
        ' Same lookup as the control group button, but for contract types.
        Dim frm As New RalviDor.frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "contract type", "")
        With frm
            ._frmReport = frmReport
        End With
        frm.Show()

    End Sub

	Friend retrieve As String = ""

	''' <summary>
	''' Any key typed in the date control counts as interaction, so its text is sent from then on.
	''' </summary>
	Private Sub qdatEffective_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qdatEffective.KeyPress
		_InteractedWithDate = True

	End Sub
	''' <summary>
	''' A click on the date control, even without a change, also marks the date as provided.
	''' </summary>
	Private Sub qdatEffective_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles qdatEffective.MouseDown
		_InteractedWithDate = True

	End Sub
End Class
