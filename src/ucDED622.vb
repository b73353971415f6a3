' Builds a fixed-width request string from the deduction-report filters chosen on this user
' control. On load it fills the district list, the Yes/No combos and the Section 125 combos,
' records the starting district index and blanks the four date pickers. Send is shared: it builds
' an 80-character header from the user's district, year and site, then appends GetData's record,
' which is read from the controls of frmReport.DED622. ClearField relies on the district index
' captured at load, so Load must run before it.
#Region "Imports"

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.Databases.PERPAY.TableWrapper

#End Region

Public Class ucDED622

#Region "New"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region
    Friend retrieve As String = ""

    ''' <summary>
    ''' Index of the district selected once Load has filled the list; ClearField restores it.
    ''' </summary>
    Private intDistDef As Int32

    Private Sub ucBM0200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The district list must be filled before its SelectedIndex is read into intDistDef
        ' further down.
        Call LoadDistrictDropdown()
        Call LoadHardCodedDropDowns()
        ' In this mode the user's own district, preselected by LoadDistrictDropdown, is locked so
        ' it cannot be changed.
        If frmReport.selTree = "ded622ld" Then
            Me.qcmbDistrict.Enabled = False
        End If
        intDistDef = Me.qcmbDistrict.SelectedIndex
        Me.dtpCompDate1From.ClearDate()
        Me.dtpCompDate1To.ClearDate()
        Me.dtpCompDate2From.ClearDate()
        Me.dtpCompDate2To.ClearDate()
    End Sub

#Region "Methods private/buttons"

    Private Sub LoadDistrictDropdown()
        Dim strTemp As String = Nothing

        With qcmbDistrict
            .Items.Clear()
            .Items.Add("All Districts")
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim SubDis As String = CType(kvp.Value, DISTRICT).No
                ' The double negation reduces to: include the district if it is allowed, or if it
                ' is the user's own district.
                If Not (Not IsDistrictAllowed(SubDis) And CType(kvp.Value, DISTRICT).No <> TELTANORClass.UserDiNo) Then

                    strTemp = SubDis & " - " & CType(kvp.Value, DISTRICT).Name
                    ' The display text "No - Name" is the key, so a district that yields the same
                    ' text twice is listed once.
                    If Not .Items.Contains(strTemp) Then
                        .Items.Add(strTemp)
                    End If
                End If
            Next

            ' "ded622sd" starts on "All Districts" (index 0); every other mode looks for the
            ' user's own district.
            If frmReport.selTree = "ded622sd" Then
                .SelectedIndex = 0
            Else
                For intPosInList As Int32 = 0 To .Items.Count - 1
                    ' The text before " - " is the district number. If no item matches, the
                    ' selection is left as it was.
                    If CStr(.Items(intPosInList)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = intPosInList
                        Exit Sub
                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Each item's tag is the one-character code that GetData writes. Index 0 is the default, so
    ''' the flags start as "Y" and the Section 125 filters start as a blank.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Call qcmbInclTerminated.Clear()
        Call qcmbInclTerminated.AddItem("Yes", "Y")
        Call qcmbInclTerminated.AddItem("No", "N")
        qcmbInclTerminated.SelectedIndex = 0

        Call qcmbCancelledWarr.Clear()
        Call qcmbCancelledWarr.AddItem("Yes", "Y")
        Call qcmbCancelledWarr.AddItem("No", "N")
        qcmbCancelledWarr.SelectedIndex = 0

        Call qcmbSubj1.Clear()
        Call qcmbSubj1.AddItem("Not a Section 125 deduction", " ")
        Call qcmbSubj1.AddItem("Reduces income subject to income tax, OASDI, and Medicare", "1")
        Call qcmbSubj1.AddItem("Reduces income subject to income tax", "2")
        Call qcmbSubj1.AddItem("Reduces income subject to federal income tax, OASDI, and Medicare", "3")
        qcmbSubj1.SelectedIndex = 0


        Call qcmbSubj2.Clear()
        Call qcmbSubj2.AddItem("Not a Section 125 deduction", " ")
        Call qcmbSubj2.AddItem("Reduces income subject to income tax, OASDI, and Medicare", "1")
        Call qcmbSubj2.AddItem("Reduces income subject to income tax", "2")
        Call qcmbSubj2.AddItem("Reduces income subject to federal income tax, OASDI, and Medicare", "3")
        qcmbSubj2.SelectedIndex = 0

        Call qcmbSubj3.Clear()
        Call qcmbSubj3.AddItem("Not a Section 125 deduction", " ")
        Call qcmbSubj3.AddItem("Reduces income subject to income tax, OASDI, and Medicare", "1")
        Call qcmbSubj3.AddItem("Reduces income subject to income tax", "2")
        Call qcmbSubj3.AddItem("Reduces income subject to federal income tax, OASDI, and Medicare", "3")
        qcmbSubj3.SelectedIndex = 0

        Call qcmbSubj4.Clear()
        Call qcmbSubj4.AddItem("Not a Section 125 deduction", " ")
        Call qcmbSubj4.AddItem("Reduces income subject to income tax, OASDI, and Medicare", "1")
        Call qcmbSubj4.AddItem("Reduces income subject to income tax", "2")
        Call qcmbSubj4.AddItem("Reduces income subject to federal income tax, OASDI, and Medicare", "3")
        qcmbSubj4.SelectedIndex = 0

    End Sub

    Private Sub qbttnDeductionsRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As frmMasterFileSelect
        ' Substring(0, 6) turns a selTree value such as "ded622ld" into "ded622". It throws if
        ' selTree has fewer than six characters.
        frm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "deduction range", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    ''' <summary>
    ''' Formats a date as MM/dd/yyyy, zero-padding month and day (month 7 becomes "07"); the year is
    ''' not padded. The 12/31/1899 value becomes ten spaces, the same width as a formatted date.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String

        Dim strDtTime As String = ""

        If myDate = #12/31/1899# Then
            strDtTime = "          "
        Else
            If myDate.Month.ToString.Length < 2 Then
                strDtTime = strDtTime & "0" & myDate.Month.ToString()
            Else
                strDtTime = strDtTime & myDate.Month.ToString()
            End If

            strDtTime = strDtTime & "/"

            If myDate.Day.ToString.Length < 2 Then
                strDtTime = strDtTime & "0" & myDate.Day.ToString
            Else
                strDtTime = strDtTime & myDate.Day.ToString
            End If

            strDtTime = strDtTime & "/"
            strDtTime = strDtTime & myDate.Year.ToString

        End If
        Return strDtTime

    End Function

    Private Sub qtxtAmounts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtEmployeeAmtFrom.KeyPress, qtxtEmployerAmtFrom.KeyPress, qtxtEmployeeAmtTo.KeyPress, qtxtEmployerAmtTo.KeyPress

        ' Backspace always passes. Other keys other than digits and "." become ChrW(0), which
        ' suppresses them. More than one "." can still be typed.
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If (CStr(e.KeyChar) < "0" Or CStr(e.KeyChar) > "9") AndAlso CStr(e.KeyChar) <> "." Then
                e.KeyChar = ChrW(0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Field order and widths form the record layout: user district, 30-char title, 2-char
    ''' district, 30 spaces, the two Y/N flags, four MMddyyyy dates, four 8-char amounts, 4-char
    ''' work location, the pay code, bargaining unit and pay schedule values, four Section 125
    ''' codes, then two voluntary-deduction values.
    ''' </summary>
    Private Function GetData() As String

        Dim strData As New System.Text.StringBuilder(4000)
        With frmReport.DED622
            strData.Append(TELTANORClass.UserDiNo) 'ds-di-no
            strData.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True)) ' title of report 

            ' "All Districts" is sent as "00". Any other item sends its first two characters,
            ' which assumes a two-character district number before " - ".
            If .qcmbDistrict.SelectedItem.ToString = "All Districts" Then
                strData.Append("00")    'district
            Else
                strData.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))    'district
            End If

            strData.Append(Space(30))

            strData.Append(GetFixedLengthString(.qcmbInclTerminated.ListItemTag(.qcmbInclTerminated.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(GetFixedLengthString(.qcmbCancelledWarr.ListItemTag(.qcmbCancelledWarr.SelectedIndex).ToString(), 1, " "c, True))

            ' A date that isZeroDate reports as empty is sent as eight zeros, which keeps the
            ' 8-character width either way.
            If Not isZeroDate(.dtpCompDate1From.DateOnScreen) Then
                strData.Append(.dtpCompDate1From.DateOnScreen.ToString("MMddyyyy"))
            Else
                strData.Append("00000000")
            End If

            If Not isZeroDate(.dtpCompDate1To.DateOnScreen) Then
                strData.Append(.dtpCompDate1To.DateOnScreen.ToString("MMddyyyy"))
            Else
                strData.Append("00000000")
            End If

            If Not isZeroDate(.dtpCompDate2From.DateOnScreen) Then
                strData.Append(.dtpCompDate2From.DateOnScreen.ToString("MMddyyyy"))
            Else
                strData.Append("00000000")
            End If

            If Not isZeroDate(.dtpCompDate2To.DateOnScreen) Then
                strData.Append(.dtpCompDate2To.DateOnScreen.ToString("MMddyyyy"))
            Else
                strData.Append("00000000")
            End If

            ' A blank amount becomes 8 spaces rather than zeros. Otherwise the text is fitted to 8
            ' characters with '0' fill, and any "." typed is kept as part of the text.
            If Trim(.qtxtEmployeeAmtFrom.Text) = "" Then
                strData.Append(Space(8))
            Else
                strData.Append(GetFixedLengthString(.qtxtEmployeeAmtFrom.Text, 8, "0"c, False))
            End If

            If Trim(.qtxtEmployeeAmtTo.Text) = "" Then
                strData.Append(Space(8))
            Else
                strData.Append(GetFixedLengthString(.qtxtEmployeeAmtTo.Text, 8, "0"c, False))
            End If

            If Trim(.qtxtEmployerAmtFrom.Text) = "" Then
                strData.Append(Space(8))
            Else
                strData.Append(GetFixedLengthString(.qtxtEmployerAmtFrom.Text, 8, "0"c, False))
            End If

            If Trim(.qtxtEmployerAmtTo.Text) = "" Then
                strData.Append(Space(8))
            Else
                strData.Append(GetFixedLengthString(.qtxtEmployerAmtTo.Text, 8, "0"c, False))
            End If

            ' Only the first work-location code box is sent, as 4 characters.
            strData.Append(GetFixedLengthString(.UcMFWorkLocation1.qtbCode1.Text, 4, " "c, True))
            strData.Append(.UcMFPayCode1.GetValuesString(True))
            strData.Append(.UcMFBargainingUnit1.GetValuesString(True))
            strData.Append(.UcMFPaySchedules1.GetValuesString(True))

            ' The tags are " ", "1", "2" or "3", one character per Section 125 filter.
            strData.Append(GetFixedLengthString(.qcmbSubj1.ListItemTag(.qcmbSubj1.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(GetFixedLengthString(.qcmbSubj2.ListItemTag(.qcmbSubj2.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(GetFixedLengthString(.qcmbSubj3.ListItemTag(.qcmbSubj3.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(GetFixedLengthString(.qcmbSubj4.ListItemTag(.qcmbSubj4.SelectedIndex).ToString(), 1, " "c, True))
            strData.Append(.UcMFVolDed1.GetValuesString(True))
            strData.Append(.UcMFVolDed2.GetValuesString(True))
        End With

        Return strData.ToString

    End Function


    ''' <summary>
    ''' Returns the message through msgSend. The header is 2 + 3 + 4 + 4 + 37 + 30 = 80 characters.
    ''' PadLeft only pads, so a district, year or site longer than its width makes the header longer
    ''' and shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim n As Integer
        Dim TransCode As String = "00"
        Dim strDistrict As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The 30-character program identifier, space-padded to its field width.
        Dim strPgmID As String = "ded622st.!pjsch.!pact         "

        Dim strData As String = ""
        Dim strBPrtFree As String = ""

        ' Thirty-seven spaces of blank filler between the site and the program identifier.
        For n = 1 To 37
            strBPrtFree &= " "
        Next n

        ' Send is Shared and has no Me, so it reaches the form's single ucDED622 instance through
        ' frmReport.DED622.
        strData = frmReport.DED622.GetData()

        msgSend = TransCode & strDistrict & strYear & strSite & strBPrtFree & strPgmID & strData

    End Sub

    ''' <summary>
    ''' Resets the control for a new request. The generic clear runs first, then the district is set
    ''' back to the index recorded at load and each child selector is cleared.
    ''' </summary>
    Public Sub ClearField()
        Call modGlobal.ClearControls2(Me.Controls)
        ' Restoring intDistDef keeps the user's own district, or "All Districts" in "ded622sd"
        ' mode, instead of leaving the list with no valid selection.
        qcmbDistrict.SelectedIndex = intDistDef
        UcMFBargainingUnit1.ClearField()
        UcMFPayCode1.ClearField()
        UcMFPaySchedules1.ClearField()
        UcMFVolDed1.ClearField()
        UcMFVolDed2.ClearField()
        UcMFWorkLocation1.ClearField()
    End Sub

#End Region

End Class
