' Collects report selection criteria (title, sort order, up to five bargaining-unit, report-code,
' benefit-status and vendor entries, five plan/level pairs, a plan range, two plan dates and a
' posted flag) and turns them into one fixed-width record. On load it fills the two fixed
' dropdowns and sets icons on the lookup buttons, each of which opens frmMasterFileSelect for one
' kind of code. Keypress and focus handlers keep the numeric boxes to digits and zero-pad vendor
' numbers. The shared Send puts a user, year and site header in front of the record GetData builds
' from the control held in frmReport.BM0240, and ClearField resets every input to its loaded
' default.
Option Strict Off
Option Explicit On 
Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucBM0240

    Dim source As String
    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False

    Friend retrieve As String = ""

    ''' <summary>
    ''' The dropdowns must be filled here, because GetData and ClearField both index into them by
    ''' position.
    ''' </summary>
    Private Sub ucBM0240_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        LoadHardCodedDropDowns()

        Me.qdtpPlanDate1.ClearDate()
        Me.qdtpPlanDate2.ClearDate()

        qbttnBU.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
        qbttnRC.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
        qbttnBenefitStatus.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
        qbttnPlanCode.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
        qbttnLevelCode.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
        qbttnPlanRange.Image = (TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap)
    End Sub

    ''' <summary>
    ''' Clear runs before AddItem, so calling this again rebuilds the lists instead of appending
    ''' duplicates. Each item's second argument is the tag GetData writes into the record: "1" or
    ''' "2" for sort order, and " ", "Y" or "N" for posted.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        qcmbBxSort.Clear()

        'load Sort By dropdown
        qcmbBxSort.AddItem("Name/Elect Date", "1")
        qcmbBxSort.AddItem("Elect Date/Name", "2")
        qcmbBxSort.SelectedIndex = 0

        'load Posted dropdown
        qcmbPosted.Clear()

        ' The blank first entry has a single-space tag, so choosing it writes the same space into
        ' the last record position as having no selection at all.
        qcmbPosted.AddItem("", " ")
        qcmbPosted.AddItem("Yes", "Y")
        qcmbPosted.AddItem("No", "N")
        qcmbPosted.SelectedIndex = 0

    End Sub

#Region " Search Buttons "

    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click

        ' Each lookup button passes the first six characters of frmReport.selTree and a lookup
        ' name to a non-modal frmMasterFileSelect, and hands it frmReport. A selTree shorter than
        ' six characters makes Substring throw.
        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

    Private Sub qbttnRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRC.Click

        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

    Private Sub qbttnBenefitStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click

        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

    Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanCode.Click

        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

    Private Sub qbttnLevelCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLevelCode.Click

        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

    Private Sub qbttnPlanRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanRange.Click

        Dim childform As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
        childform._frmReport = frmReport
        childform.Show()

    End Sub

#End Region

    ''' <summary>
    ''' Pads month and day to two digits and appends the year unpadded, so month 3 and day 14 give
    ''' "0314" followed by the year's digits.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String

        Dim returnDateString As String = ""

        If myDate.Month.ToString.Length < 2 Then
            returnDateString = returnDateString & "0" & myDate.Month.ToString
        Else
            returnDateString = returnDateString & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            returnDateString = returnDateString & "0" & myDate.Day.ToString
        Else
            returnDateString = returnDateString & myDate.Day.ToString
        End If

        returnDateString = returnDateString & myDate.Year.ToString

        Return returnDateString

    End Function

    ''' <summary>
    ''' Field order and widths define the record layout. The title is 30 characters and the sort tag
    ''' 1. Bargaining units, report codes and benefit statuses are five fields of 2 each. Plan and
    ''' level form five pairs of 4 and 4, followed by plan-from and plan-to at 4 each. Two
    ''' 8-character dates each take 2 trailing spaces, then come five 6-character vendors, 1 space
    ''' and 1 posted flag. If every GetFixedLengthString call yields exactly its width, the record
    ''' is 161 characters, and changing any width or order shifts every later field.
    ''' </summary>
    Private Function GetData() As String
        'This function gets the fields' contents from the report input screen and returns them as a single string to be concatenated

        Dim workString As New System.Text.StringBuilder(4000)

        With workString

            .Append(GetFixedLengthString(Me.qtxtBxRpTitle.Text, 30, " ", True))
            ' Reading ListItemTag at SelectedIndex assumes a selection exists; Load and ClearField
            ' both set index 0 here.
            .Append(GetFixedLengthString(Me.qcmbBxSort.ListItemTag(Me.qcmbBxSort.SelectedIndex).ToString, 1, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBU1.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBU2.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBU3.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBU4.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBU5.Text, 2, " ", True))

            .Append(GetFixedLengthString(Me.qtxtRC1.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtRC2.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtRC3.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtRC4.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtRC5.Text, 2, " ", True))

            .Append(GetFixedLengthString(Me.qtxtBenefitStatus1.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBenefitStatus2.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBenefitStatus3.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBenefitStatus4.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtBenefitStatus5.Text, 2, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlan1.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtLevel1.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlan2.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtLevel2.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlan3.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtLevel3.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlan4.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtLevel4.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlan5.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtLevel5.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlanFrom.Text, 4, " ", True))
            .Append(GetFixedLengthString(Me.qtxtPlanTo.Text, 4, " ", True))

            'get plan dates and convert them to 8 digit number format mmddccyy (YEAR IN CCYY Format)
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(Me.qdtpPlanDate1.Value), 8, " ", True))
            ' The two spaces after each 8-character date make that slot ten characters wide.
            .Append(Space(2))
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(Me.qdtpPlanDate2.Value), 8, " ", True))
            .Append(Space(2))
            .Append(GetFixedLengthString(Me.qtxtVendor1.Text, 6, " ", True))
            .Append(GetFixedLengthString(Me.qtxtVendor2.Text, 6, " ", True))
            .Append(GetFixedLengthString(Me.qtxtVendor3.Text, 6, " ", True))
            .Append(GetFixedLengthString(Me.qtxtVendor4.Text, 6, " ", True))
            .Append(GetFixedLengthString(Me.qtxtVendor5.Text, 6, " ", True))
            .Append(Space(1))

            ' A negative index cannot be passed to ListItemTag, so a single space fills the
            ' one-character posted position instead.
            If (Me.qcmbPosted.SelectedIndex < 0) Then
                .Append(" ")
            Else
                .Append(GetFixedLengthString(Me.qcmbPosted.ListItemTag(Me.qcmbPosted.SelectedIndex).ToString, 1, " ", True))
            End If


        End With
        Return workString.ToString

    End Function

    ''' <summary>
    ''' Shared, so it cannot use Me; it reads the record from whatever instance frmReport.BM0240
    ''' holds and returns the message through the ByRef argument. The header is "00", then UserDiNo,
    ''' UserYear and UserSite left-padded with zeros to 3, 4 and 4 characters, then 37 spaces and
    ''' the name literal. PadLeft only widens a value, so a site of "12" becomes "0012", but a value
    ''' longer than its width pushes every later field to the right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        'May - 2008
        'This subroutine gets the user's input data and puts them together with other informations needed to create the string 
        'to pass to the proxy and fill the right fields.

        Dim org_child As String = "00"
        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim strYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0")
        Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
        ' The trailing spaces are part of the literal, so its full length fixes where the record
        ' starts in the message.
        Dim strPcbName As String = "bm0240st.!pjsch.!pact         "
        'changed the mainframe library to the test library

        Dim strReportname As String = frmReport.BM0240.GetData
        msgSend = org_child & diNo & strYear & strSite & Space(37) & strPcbName & strReportname
    End Sub

    ''' <summary>
    ''' Rejects every key outside character codes 48 to 57, which are the digits. The backspace test
    ''' must come second, because backspace (8) is below 48 and the first test has already blocked
    ''' it.
    ''' </summary>
    Private Sub Process_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles qtxtVendor1.KeyPress, qtxtVendor2.KeyPress, qtxtVendor3.KeyPress, qtxtVendor4.KeyPress, qtxtVendor5.KeyPress
        'May - 2008
        'Increase check to ensure that only numbers and BACKSPACE are accepted.

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False

    End Sub

    ''' <summary>
    ''' Shared by all five vendor boxes. Val reads the leading number and the format pads it to six
    ''' digits, so "42" becomes "000042" and "12ab" becomes "000012". Blank or all-space text is
    ''' left as it is.
    ''' </summary>
    Private Sub qtxtVendor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtVendor1.LostFocus, qtxtVendor2.LostFocus, qtxtVendor3.LostFocus, qtxtVendor4.LostFocus, qtxtVendor5.LostFocus
        'May - 2008

        Dim qtxtVendor As TELTANORTextBox

        qtxtVendor = CType(sender, TELTANORTextBox)
        'Pad zeros if the value is a number
        If qtxtVendor.Text.Trim.Length > 0 Then

            qtxtVendor.Text = String.Format("{0:000000}", Val(qtxtVendor.Text))

        End If
    End Sub

    ''' <summary>
    ''' Covers the report-code and bargaining-unit boxes. Instead of setting Handled, it overwrites
    ''' any key that is neither a digit nor backspace.
    ''' </summary>
    Private Sub qtbAge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress, qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress

        'Increase check to ensure that only numbers and BACKSPACE are accepted.

        If e.KeyChar <> Microsoft.VisualBasic.ChrW(8) _
                            AndAlso (e.KeyChar < "0" Or e.KeyChar > "9") Then

            e.KeyChar = ""

        End If

    End Sub

    ''' <summary>
    ''' Returns the inputs to their post-load state. Index 0 on both combos relies on the lists
    ''' LoadHardCodedDropDowns filled, which gives the Name/Elect Date sort and a blank posted flag.
    ''' </summary>
    Public Sub ClearField()


        qtxtBxRpTitle.Clear()
        qcmbBxSort.SelectedIndex = 0
        qtxtBU1.Clear()
        qtxtBU2.Clear()
        qtxtBU3.Clear()
        qtxtBU4.Clear()
        qtxtBU5.Clear()
        qtxtRC1.Clear()
        qtxtRC2.Clear()
        qtxtRC3.Clear()
        qtxtRC4.Clear()
        qtxtRC5.Clear()
        qtxtBenefitStatus1.Clear()
        qtxtBenefitStatus2.Clear()
        qtxtBenefitStatus3.Clear()
        qtxtBenefitStatus4.Clear()
        qtxtBenefitStatus5.Clear()
        qtxtPlan1.Clear()
        qtxtPlan2.Clear()
        qtxtPlan3.Clear()
        qtxtPlan4.Clear()
        qtxtPlan5.Clear()
        qtxtLevel1.Clear()
        qtxtLevel2.Clear()
        qtxtLevel3.Clear()
        qtxtLevel4.Clear()
        qtxtLevel5.Clear()
        qtxtPlanFrom.Clear()
        qtxtPlanTo.Clear()
        qdtpPlanDate1.ClearDate()
        qdtpPlanDate2.ClearDate()
        qtxtVendor1.Clear()
        qtxtVendor2.Clear()
        qtxtVendor3.Clear()
        qtxtVendor4.Clear()
        qtxtVendor5.Clear()
        qcmbPosted.SelectedIndex = 0


    End Sub

End Class
