' Builds the fixed-width request sent to the host for this report and offers screen helpers for
' the same control. Send assembles an 80-character header from the user's district, year and site
' values, a blank block and a fixed screen code, then appends the body that GetData builds from
' the controls of the shared frmReport.BM0260 instance. GetData sets every field to a set width by
' calling GetFixedLengthString, so the body's layout depends only on the order of its Append
' calls. ClearField resets the same controls so the next request starts from blanks and the first
' combo entries.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Controls


Partial Public Class ucBM0260
    Inherits System.Windows.Forms.UserControl

  ''' <summary>
  ''' Reads frmReport.BM0260 and not Me, so it reflects the shared form's instance whichever
  ''' instance calls it. With the stated widths, the fixed part runs 194 characters: title 30 plus
  ''' sort 1 make 31; the BU, RC, package and benefit groups of 5×2 bring it to 71; plan and level
  ''' 10×4 to 111; plan range 8 to 119; vendors 5×6 to 149; the two dates with padding to 169; then
  ''' flags, filler and combos bring it to 194, followed by 9 characters per SSN control.
  ''' </summary>
  Private Function GetData() As String

    Dim cQuery As New Text.StringBuilder(4000)

    With cQuery

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBxRpTitle, TextBox).Text, 30, " ", True))

      ' Sends the combo entry's tag, not its display text, so the host receives the code behind
      ' the visible choice.
      .Append(GetFixedLengthString(frmReport.BM0260.qcmbBxSort.ListItemTag(frmReport.BM0260.qcmbBxSort.SelectedIndex).ToString(), 1, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBU1, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBU2, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBU3, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBU4, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBU5, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtRC1, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtRC2, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtRC3, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtRC4, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtRC5, TextBox).Text, 2, " ", True))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPackageCode1, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPackageCode2, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPackageCode3, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPackageCode4, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPackageCode5, TextBox).Text, 2, " ", True))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBenefitStatus1, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBenefitStatus2, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBenefitStatus3, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBenefitStatus4, TextBox).Text, 2, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtBenefitStatus5, TextBox).Text, 2, " ", True))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlan1, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtLevel1, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlan2, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtLevel2, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlan3, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtLevel3, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlan4, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtLevel4, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlan5, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtLevel5, TextBox).Text, 4, " ", True))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlanFrom, TextBox).Text, 4, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtPlanTo, TextBox).Text, 4, " ", True))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtVendor1, TextBox).Text, 6, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtVendor2, TextBox).Text, 6, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtVendor3, TextBox).Text, 6, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtVendor4, TextBox).Text, 6, " ", True))
      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtVendor5, TextBox).Text, 6, " ", True))

      ' Each date takes 8 characters and is followed by 2 spaces, so each date field spans 10
      ' positions and the end date starts 10 characters after the start date.
      .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(CType(frmReport.BM0260.qdateBirthStart, TELTANORDateTimePicker2).DateOnScreen), 8, " ", True))
      .Append(Space(2))
      .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(CType(frmReport.BM0260.qdateBirthEnd, TELTANORDateTimePicker2).DateOnScreen), 8, " ", True))
      .Append(Space(2))

      .Append(GetFixedLengthString(frmReport.BM0260.qcmbSection125.ListItemTag(frmReport.BM0260.qcmbSection125.SelectedIndex).ToString(), 1, " ", True))

      'Like the "SSN Control Report (BM0220)", there are a number of "hidden" combo boxes that have the default value of "<No Change>", so we need to check for
      'that and send what *is* there --- "blank"
      If frmReport.BM0260.qcmbCobra.SelectedIndex = -1 Then frmReport.BM0260.qcmbCobra.SelectedIndex = 0
      ' The Cobra combo is moved to index 0 first because a hidden combo can show no selection
      ' (-1), and ListItemTag needs a valid index. Doing so also changes the on-screen selection
      ' as a side effect.
      .Append(GetFixedLengthString(frmReport.BM0260.qcmbPrimary.ListItemTag(frmReport.BM0260.qcmbPrimary.SelectedIndex).ToString(), 1, " ", True))
      .Append(GetFixedLengthString(frmReport.BM0260.qcmbCobra.ListItemTag(frmReport.BM0260.qcmbCobra.SelectedIndex).ToString(), 1, " ", True))

      '8 spaces
      .Append(Space(8))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtMFlag, TextBox).Text, 2, " ", True))

      '8 spaces
      .Append(Space(8))

      .Append(GetFixedLengthString(CType(frmReport.BM0260.qtxtDFlag, TextBox).Text, 1, " ", True))
      .Append(GetFixedLengthString(frmReport.BM0260.qcmbActive.ListItemTag(frmReport.BM0260.qcmbActive.SelectedIndex).ToString(), 1, " ", True))

      ' Sends one blank when nothing is picked, which keeps the single-character Posted slot in
      ' place instead of reading a tag at index -1.
      If frmReport.BM0260.qcmbPosted.SelectedIndex < 0 Then
        .Append(" ")
      Else
        .Append(GetFixedLengthString(frmReport.BM0260.qcmbPosted.ListItemTag(frmReport.BM0260.qcmbPosted.SelectedIndex).ToString(), 1, " ", True))
      End If

      .Append(Space(1))

      ' Appends one 9-character field per control in the order of tabSSN's Controls collection.
      ' That order need not follow the number in each control's name, and each added control
      ' lengthens the message by 9.
      For Each ctlControl As Control In frmReport.BM0260.tabSSN.Controls
        .Append(GetFixedLengthString(ctlControl.Text, 9, " ", True))
      Next

    End With

    Return cQuery.ToString

  End Function

  ''' <summary>
  ''' Returns its result through the ByRef argument instead of a return value. The header is "00"
  ''' (2), district (3), year (4), site (4), 37 spaces and the 30-character screen code, 80
  ''' characters in all, followed by GetData's body.
  ''' </summary>
  Public Shared Sub Send(ByRef msgSend As String)

    Dim MsgHdr As String
    Dim MsgDiNo As String
    Dim MsgYear As String
    Dim MsgSite As String
    Dim MsgSecurity As String
    Dim MsgScreenNameCode As String
    Dim MsgUserData As String

    MsgHdr = "00"

    ' PadLeft only adds leading zeros and never shortens, so "7" becomes "007", while a value
    ' longer than 3 keeps its length and moves every later header field to the right.
    MsgDiNo = UserDiNo.PadLeft(3, "0"c)
    MsgYear = UserYear.PadLeft(4, "0"c)
    MsgSite = UserSite.PadLeft(4, "0"c)
    MsgSecurity = Space(37)
    MsgScreenNameCode = "bm0260st.!pjsch.!pact         "

    MsgUserData = frmReport.BM0260.GetData()

    msgSend = MsgHdr & MsgDiNo & MsgYear & MsgSite & MsgSecurity & MsgScreenNameCode & MsgUserData

  End Sub

  ''' <summary>
  ''' Shared by the five BU and five RC boxes, so changing it changes input rules for all ten.
  ''' Backspace is let through so that users can still delete.
  ''' </summary>
  Private Sub qtbAge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtBU1.KeyPress,
               qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress,
               qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress

    'This should restric the entry into the field to 0-9 (numeric values)
    If Not e.KeyChar = ControlChars.Back Then
      ' Any key outside "0" to "9" falls in here, including other control keys such as
      ' Delete-produced characters. Only Backspace is exempted above.
      If e.KeyChar < "0" Or e.KeyChar > "9" Then
        ' Setting the key character to Nothing gives it the value Chr(0), which the text box does
        ' not insert as typed text.
        e.KeyChar = Nothing ' throw it away
      End If 'e.KeyChar < "0" Or e.KeyChar > "9" Then
    End If 'Not e.KeyChar = ControlChars.Back Then

  End Sub


  ''' <summary>
  ''' Acts on Me, while GetData reads frmReport.BM0260, so a clear shows in the next request only
  ''' when it runs on that same instance.
  ''' </summary>
  Public Sub ClearField()
    Me.qtxtBxRpTitle.Clear()
    ' Index 0 is the default entry for each combo, so every combo must hold at least one item or
    ' this assignment throws.
    Me.qcmbBxSort.SelectedIndex = 0
    Me.qtxtBU1.Clear()
    Me.qtxtBU2.Clear()
    Me.qtxtBU3.Clear()
    Me.qtxtBU4.Clear()
    Me.qtxtBU5.Clear()
    Me.qtxtRC1.Clear()
    Me.qtxtRC2.Clear()
    Me.qtxtRC3.Clear()
    Me.qtxtRC4.Clear()
    Me.qtxtRC5.Clear()
    Me.qtxtBenefitStatus1.Clear()
    Me.qtxtBenefitStatus2.Clear()
    Me.qtxtBenefitStatus3.Clear()
    Me.qtxtBenefitStatus4.Clear()
    Me.qtxtBenefitStatus5.Clear()
    Me.qtxtPackageCode1.Clear()
    Me.qtxtPackageCode2.Clear()
    Me.qtxtPackageCode3.Clear()
    Me.qtxtPackageCode4.Clear()
    Me.qtxtPackageCode5.Clear()
    Me.qtxtPlan1.Clear()
    Me.qtxtPlan2.Clear()
    Me.qtxtPlan3.Clear()
    Me.qtxtPlan4.Clear()
    Me.qtxtPlan5.Clear()
    Me.qtxtLevel1.Clear()
    Me.qtxtLevel2.Clear()
    Me.qtxtLevel3.Clear()
    Me.qtxtLevel4.Clear()
    Me.qtxtLevel5.Clear()
    Me.qtxtPlanFrom.Clear()
    Me.qtxtPlanTo.Clear()
    Me.qtxtVendor1.Clear()
    Me.qtxtVendor2.Clear()
    Me.qtxtVendor3.Clear()
    Me.qtxtVendor4.Clear()
    Me.qtxtVendor5.Clear()

    ' Clears both birth-date pickers so the next request does not carry a previous date range.
    Me.qdateBirthEnd.ClearDate()
    Me.qdateBirthStart.ClearDate()

    Me.qcmbSection125.SelectedIndex = 0
    Me.qcmbPrimary.SelectedIndex = 0
    Me.qcmbCobra.SelectedIndex = 0

    Me.qtxtMFlag.Clear()
    Me.qtxtDFlag.Clear()
    Me.qcmbActive.SelectedIndex = 0
    Me.qcmbPosted.SelectedIndex = 0

    ' The SSN boxes are cleared by name, while GetData reads whatever sits in tabSSN.Controls, so
    ' a box added to the tab must be added here too to get cleared.
    Me.mskSSN1.Clear()
    Me.mskSSN2.Clear()
    Me.mskSSN3.Clear()
    Me.mskSSN4.Clear()
    Me.mskSSN5.Clear()
    Me.mskSSN6.Clear()
    Me.mskSSN7.Clear()
    Me.mskSSN8.Clear()
    Me.mskSSN9.Clear()
    Me.mskSSN10.Clear()
    Me.mskSSN11.Clear()
    Me.mskSSN12.Clear()
    Me.mskSSN13.Clear()
    Me.mskSSN14.Clear()
    Me.mskSSN15.Clear()
    Me.mskSSN16.Clear()
    Me.mskSSN17.Clear()
    Me.mskSSN18.Clear()
    Me.mskSSN19.Clear()
    Me.mskSSN20.Clear()
  End Sub


End Class
