' Builds a report request from a user control: event handlers copy each option the user sets
' (three dates, a terminated-employee flag, a title, a leave or accrual-schedule mode with its
' month and code, up to twenty leave-group codes and four one-letter report options) into Shared
' fields, and the Shared Send method joins those fields into one fixed-width message. Because the
' fields are Shared, Send needs no instance and reads whatever the last handler or GetData wrote,
' from any instance of the control. Load sets control defaults, fills the two code lists from the
' EntryPoint dictionaries for the user's UserDiNo, captures a baseline with GetData and then
' applies the user's security default to the leave-group radio buttons. LgAsChange keeps the two
' modes apart by blanking the other mode's fields, and AcSchCheck warns when the chosen accrual
' month is flagged N in the selected schedule.
Imports TELTANORSystem
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Public Class ucABT400

    ''' <summary>
    ''' Control, start and end dates as last set by GetData or the date pickers; Shared so Send can
    ''' read them, and written into the 4M record in this order.
    ''' </summary>
    Private Shared ctlDate As DateTime
    Private Shared startDate As DateTime
    Private Shared endDate As DateTime
    ''' <summary>
    ''' Month flags of the selected accrual schedule, taken from its AcsMonthInd; AcSchCheck reads
    ''' it by accrual-month combo index, so a schedule must have been selected before that check
    ''' runs.
    ''' </summary>
    Private monthIndex As String()

#Region "PROPERTIES"
    ''' <summary>
    ''' Report fields are kept at the width Send expects: repTitle 30 characters, monthL, codeRoll,
    ''' monthS and codeSch 2 each, terminateEmp, lgFlag and the four report options 1 each; blanks
    ''' of the same width stand for an unused value.
    ''' </summary>
    Private Shared repTitle As String = ""
    Private Shared terminateEmp As String
    Private Shared monthL As String
    Private Shared codeRoll As String
    Private Shared monthS As String
    Private Shared codeSch As String
    Private Shared lgFlag As String
    Private Shared report As String
    Private Shared detail As String
    Private Shared sortOn As String
    Private Shared showAc As String

    ''' <summary>
    ''' One character from the user's security string, read in Load; I, X or A picks the leave-group
    ''' radio button that Load and ClearField apply, and any other value keeps Include.
    ''' </summary>
    Private ABT400LGDefault As String = ""

#Region "lvGP"
    ''' <summary>
    ''' Twenty leave-group codes, one per text box at the same index; Send turns each into two
    ''' characters, so the LG record carries 40 characters of codes.
    ''' </summary>
    Private Shared lvGpGet As String() = {"", "", "", "", "", "", "", "", "", "", _
                                      "", "", "", "", "", "", "", "", "", ""}
    ''' <summary>
    ''' Separate array stored through LvGpRet and returned by LvGgRevGet; Send reads lvGpGet, not
    ''' this one.
    ''' </summary>
    Private Shared lvGpRetrieve As String() = {"", "", "", "", "", "", "", "", "", "", _
                                      "", "", "", "", "", "", "", "", "", ""}

    ''' <summary>
    ''' Bx0 to Bx19 expose the twenty leave-group text boxes qtxtBx0 to qtxtBx19 to other code; the
    ''' text of each box reaches lvGpGet at the same index through the TextChanged handlers below.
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

#End Region

#Region "GENERAL METHODS"
    ''' <summary>
    ''' Adds one entry per roll code whose RocDiNo equals UserDiNo, shown as code, a dash and the
    ''' abbreviated name; the handlers later take the first two characters of the item text as the
    ''' code.
    ''' </summary>
    Private Sub PopulateRollCodes()
        With qcmbBxRollCode
            For Each pair As KeyValuePair(Of String, _
               IMasterfileRetriever) In EntryPoint._RollCodeDictionary
                If CType(pair.Value, Databases.PERPAY.M_ABT_ROLL_CODE).RocDiNo = _
                    UserDiNo Then
                    .Items.Add(CType(pair.Value, Databases.PERPAY.M_ABT_ROLL_CODE). _
                               RocCode & " - " & _
                     CType(pair.Value, Databases.PERPAY.M_ABT_ROLL_CODE).RocAbbrName)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same pattern for accrual schedules whose AcsDiNo equals UserDiNo;
    ''' qcmbBxSdlCode_SelectedIndexChanged matches the first two characters of the item back to
    ''' AcsCode.
    ''' </summary>
    Private Sub PopulateScheCodes()
        With qcmbBxSdlCode
            For Each pair As KeyValuePair(Of String, _
               IMasterfileRetriever) In EntryPoint._ScheCodeDictionary
                If CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsDiNo = _
                    UserDiNo Then
                    .Items.Add(CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsCode & " - " & _
                               CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsAbbrName)

                End If
            Next
        End With
    End Sub

    Private Sub ucABT400_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.Load
        ' The security string is padded to at least 50 characters so Mid can always read position
        ' 12 (Mid is 1-based); a result shorter than 12 characters yields a blank, which falls to
        ' Case Else below.
        ABT400LGDefault = Mid(ProcessRequestForUSERSEC("ABT400", 1, 70).PadRight(50, _
                                                                    CChar(" ")), 12, 1)
        With Me
            .qdtpControlDate.Value = DateTime.Today
            .qdtpStartDate.Value = DateTime.Today
            .qdtpEndDate.Value = DateTime.Today
            .qcmbBxMonthL.SelectedIndex = 0
            .qcmbBxMonthA.SelectedIndex = 0
            .qcmbBxReport.SelectedIndex = 0
            .qcmbBxSort.SelectedIndex = 0
            .qcmbBxDetail.SelectedIndex = 0
            .qcmbBxShowAc.SelectedIndex = 0
            .qcmbBxRollCode.SelectedIndex = 0
            .qcmbBxSdlCode.SelectedIndex = 0

            .qrdBttnL.Checked = True
            .qrdBttnInclude.Checked = True
            .qbttnLvGp.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

            ' LgAsChange runs while the roll and schedule combos are at index 0, so it sets
            ' codeRoll and codeSch to two blanks each.
            LgAsChange()
            PopulateRollCodes()
            PopulateScheCodes()
            ' GetData captures the current control values, since the change handlers fire only on
            ' a change and a control already at its default would otherwise leave its Shared field
            ' unset.
            GetData()
            ' Applied last so the security default overrides the Include choice made above; X
            ' selects Exclude, whose handler sends E as lgFlag.
            Select Case ABT400LGDefault
                Case "I"
                    .qrdBttnInclude.Checked = True
                Case "X"
                    .qrdBttnExclude.Checked = True
                Case "A"
                    .qrdBttnAll.Checked = True
                Case Else
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Copies the current control values into the Shared fields, giving Send a complete set even
    ''' for options never touched; each report combo must have a selected item, since the first
    ''' character of its text is taken. repTitle is reset here rather than read from the title box.
    ''' </summary>
    Private Sub GetData()

        Dim i As Integer = 30

        ctlDate = Me.qdtpControlDate.Value
        startDate = Me.qdtpStartDate.Value
        endDate = Me.qdtpEndDate.Value

        ' IIf returns Object, so ToString yields the one-character Y or N.
        terminateEmp = IIf(Me.qchckBxTerm.Checked, "Y", "N").ToString
        ' Starting from an empty repTitle, this gives the 30-space title slot the 4M record expects.
        repTitle = ""
        For i = 1 To 30
            repTitle += " "
        Next
        report = Me.qcmbBxReport.SelectedItem.ToString.Substring(0, 1)
        detail = Me.qcmbBxDetail.SelectedItem.ToString.Substring(0, 1)
        sortOn = Me.qcmbBxSort.SelectedItem.ToString.Substring(0, 1)
        showAc = Me.qcmbBxShowAc.SelectedItem.ToString.Substring(0, 1)

    End Sub

    ''' <summary>
    ''' Turns the twenty leave-group boxes, their selection button and label on or off together;
    ''' Include and Exclude pass True, All passes False.
    ''' </summary>
    Private Sub LvGpEnable(ByVal enable As Boolean)

        With Me
            .qtxtBx0.Enabled = enable
            .qtxtBx1.Enabled = enable
            .qtxtBx2.Enabled = enable
            .qtxtBx3.Enabled = enable
            .qtxtBx4.Enabled = enable
            .qtxtBx5.Enabled = enable
            .qtxtBx6.Enabled = enable
            .qtxtBx7.Enabled = enable
            .qtxtBx8.Enabled = enable
            .qtxtBx9.Enabled = enable
            .qtxtBx10.Enabled = enable
            .qtxtBx11.Enabled = enable
            .qtxtBx12.Enabled = enable
            .qtxtBx13.Enabled = enable
            .qtxtBx14.Enabled = enable
            .qtxtBx15.Enabled = enable
            .qtxtBx16.Enabled = enable
            .qtxtBx17.Enabled = enable
            .qtxtBx18.Enabled = enable
            .qtxtBx19.Enabled = enable
            .qbttnLvGp.Enabled = enable
            .qlblLV.Enabled = enable
        End With
    End Sub

    ''' <summary>
    ''' Both mode radio handlers call LgAsChange, which reads the current check state, so the result
    ''' depends only on which button ends up checked.
    ''' </summary>
    Private Sub qrdBttnL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnL.CheckedChanged
        Call LgAsChange()
    End Sub

    ''' <summary>
    ''' Enables the group box of the checked mode and rebuilds that mode's fields from its controls,
    ''' then blanks the other mode's fields so Send never carries both; leave mode with the third
    ''' month and no roll code gives monthL 03, codeRoll two blanks, and monthS and codeSch two
    ''' blanks each.
    ''' </summary>
    Private Sub LgAsChange()

        If Me.qrdBttnL.Checked Then
            Me.qgrpBxLeave.Enabled = True
            Me.qgrpBxAc.Enabled = False
            ' The combo index is zero-based, so index 8 becomes 09 and index 9 becomes 10 with no
            ' padding.
            If Me.qcmbBxMonthL.SelectedIndex + 1 < 10 Then
                monthL = "0" + (Me.qcmbBxMonthL.SelectedIndex + 1).ToString
            Else
                monthL = (Me.qcmbBxMonthL.SelectedIndex + 1).ToString
            End If
            ' Index 0 counts as no roll code and sends two blanks; otherwise the first two
            ' characters of the item text are the code.
            If Me.qcmbBxRollCode.SelectedIndex > 0 Then
                codeRoll = Me.qcmbBxRollCode.SelectedItem.ToString.Substring(0, 2)
            Else
                codeRoll = "  "
            End If

            monthS = "  "
            codeSch = "  "

            ' Exclude is sent as E; with no button checked a single blank keeps the field one
            ' character wide.
            If Me.qrdBttnInclude.Checked Then
                lgFlag = "I"
            ElseIf Me.qrdBttnExclude.Checked Then
                lgFlag = "E"
            ElseIf Me.qrdBttnAll.Checked Then
                lgFlag = "A"
            Else
                lgFlag = " "
            End If

        Else
            Me.qgrpBxLeave.Enabled = False
            Me.qgrpBxAc.Enabled = True
            If Me.qcmbBxMonthA.SelectedIndex + 1 < 10 Then
                monthS = "0" + (Me.qcmbBxMonthA.SelectedIndex + 1).ToString
            Else
                monthS = (Me.qcmbBxMonthA.SelectedIndex + 1).ToString
            End If

            If Me.qcmbBxSdlCode.SelectedIndex > 0 Then
                codeSch = Me.qcmbBxSdlCode.SelectedItem.ToString.Substring(0, 2)
            Else
                codeSch = "  "
            End If
            monthL = "  "
            codeRoll = "  "
            ' Accrual mode sends a blank leave-group flag.
            lgFlag = " "
        End If


    End Sub

    Private Sub qrdBttnA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qrdBttnA.CheckedChanged
        Call LgAsChange()
    End Sub

    Private Sub qcmbBxSort_SelectedIndexChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
        Handles qcmbBxSort.SelectedIndexChanged
        ' Sort choice 1 forces detail choice 1 and locks the detail combo; that change fires the
        ' detail handler, which updates detail.
        If Me.qcmbBxSort.SelectedIndex = 1 Then
            Me.qcmbBxDetail.SelectedIndex = 1
            Me.qcmbBxDetail.Enabled = False
        Else
            Me.qcmbBxDetail.Enabled = True
        End If

        If Me.qcmbBxSort.SelectedIndex > -1 Then
            sortOn = Me.qcmbBxSort.SelectedItem.ToString.Substring(0, 1)
        End If

    End Sub

    Private Sub qcmbBxSdlCode_SelectedIndexChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
        Handles qcmbBxSdlCode.SelectedIndexChanged
        ' Index 0 is not a schedule, so nothing is looked up and codeSch keeps its earlier value.
        If Me.qcmbBxSdlCode.SelectedIndex > 0 Then
            For Each pair As KeyValuePair(Of String, _
                         IMasterfileRetriever) In EntryPoint._ScheCodeDictionary
                ' Matches the first two characters of the item against AcsCode and stops at the
                ' first match; each pass of the inner loop assigns the same AcsMonthInd, and if
                ' that array has no entries monthIndex keeps its earlier value.
                If Me.qcmbBxSdlCode.SelectedItem.ToString.Substring(0, 2) = _
                    CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsCode Then
                    For Each indexStr As String In CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsMonthInd
                        monthIndex = CType(pair.Value, Databases.PERPAY.M_ABT_AC_SCHED).AcsMonthInd
                    Next
                    Exit For
                End If
            Next

            ' The month check runs with the newly found flags before codeSch is set; only its
            ' message matters here, its Boolean result is not used.
            Call AcSchCheck()
            codeSch = Me.qcmbBxSdlCode.SelectedItem.ToString.Substring(0, 2)
        End If
    End Sub

    Private Sub qcmbBxMonthA_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbBxMonthA.SelectedIndexChanged
        ' Re-checks the new month against the selected schedule's flags, then stores it as two
        ' digits, index 0 giving 01 and index 11 giving 12.
        If Me.qcmbBxMonthA.SelectedIndex > -1 Then

            If Me.qcmbBxSdlCode.SelectedIndex > 0 Then
                AcSchCheck()
            End If

            If Me.qcmbBxMonthA.SelectedIndex + 1 < 10 Then
                monthS = "0" + (Me.qcmbBxMonthA.SelectedIndex + 1).ToString
            Else
                monthS = (Me.qcmbBxMonthA.SelectedIndex + 1).ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the flag at the zero-based accrual month index, so the third month reads
    ''' monthIndex(2); N shows a warning through frmReport and returns True, any other flag clears
    ''' the message and returns False. monthIndex must hold an entry at that index.
    ''' </summary>
    Friend Function AcSchCheck() As Boolean
        Dim index As Integer = Me.qcmbBxMonthA.SelectedIndex
        If monthIndex(index) = "N" Then
            frmReport.DisplayMsg("Month not set on accrual schedule")
            Return True
        Else
            frmReport.DisplayMsg("")
            Return False
        End If
    End Function

    Private Sub qbttnLvGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLvGp.Click
        ' Opens the selection form without waiting for it, passing the first six characters of
        ' frmReport.selTree and the report form itself, so selTree must be at least six characters
        ' long.
        Call New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "") With {._frmReport = frmReport}.Show()
    End Sub

    ''' <summary>
    ''' Builds the request in msgSend from the Shared fields: a header, then a 100-character 4M
    ''' record, a 100-character LG record and a 50-character 4R record. These widths hold only while
    ''' each piece keeps its expected length, since Send pads nothing but leave-group codes shorter
    ''' than two characters.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Integer

        ' Header: constant 01, UserDiNo, UserYear and UserSite, the constant naming the three
        ' record types, and 34 blanks.
        Const UID As String = "01"
        Dim Oper As String = UserDiNo
        Dim Year As String = UserYear
        Dim Site As String = UserSite
        Const ABT_4MLG4R As String = "4MLG4R"
        Dim Spaces As String = ""


        ' Seventeen passes of two blanks give 34 blanks.
        For i = 1 To 17
            Spaces += "  "
        Next

        Const Rec4M As String = "4M"

        Dim dateField As String = ""

        ' GetDate appends, so three calls leave dateField as control, start and end dates in that
        ' order, 24 characters for four-digit years.
        GetDate(ctlDate, dateField)

        GetDate(startDate, dateField)

        GetDate(endDate, dateField)

        Dim spaces4M As String = ""
        ' The loop from 62 to 100 runs 39 times: 4M, 24 date characters, the flag, the
        ' 30-character title, monthL and codeRoll fill positions 1 to 61, so the record ends at
        ' position 100.
        For i = 62 To 100
            spaces4M += " "
        Next

        Const RecLg As String = "LG"
        Dim L_Gp As String = ""

        ' Each code becomes two characters: a one-character code gets a leading blank, so A
        ' becomes blank then A, and an empty entry becomes two blanks; longer text is appended
        ' unchanged and widens the record.
        For i = 0 To 19
            If lvGpGet(i).Length > 0 Then
                If lvGpGet(i).Length = 1 Then
                    L_Gp += " " + lvGpGet(i)
                Else
                    L_Gp += lvGpGet(i)
                End If
            Else
                L_Gp += "  "
            End If
        Next

        Dim spacesLg As String = ""

        ' LG, the flag and 40 code characters make 43, so 57 blanks from 44 to 100 end the record
        ' at 100.
        For i = 44 To 100
            spacesLg += " "
        Next

        Const Rec4R As String = "4R"
        Dim spaces4R As String = ""

        ' 4R, monthS, codeSch and the four one-letter options take 10 characters; 40 blanks from
        ' 11 to 50 make 50.
        For i = 11 To 50
            spaces4R += " "
        Next

        ' The order of concatenation fixes every field position; moving or resizing one piece
        ' shifts every field after it.
        msgSend = UID + Oper + Year + Site + ABT_4MLG4R + Spaces + _
            Rec4M + dateField + terminateEmp + repTitle + monthL + codeRoll + spaces4M + _
            RecLg + lgFlag + L_Gp + spacesLg + _
            Rec4R + monthS + codeSch + report + detail + sortOn + showAc + spaces4R

    End Sub

    ''' <summary>
    ''' Appends the date as MMDDYYYY to dateStr: month 3 and day 14 give 0314 followed by the year;
    ''' the year is not padded, so only four-digit years keep the 8-character width.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As DateTime, ByRef dateStr As String)
        If myDate.Month.ToString.Length < 2 Then
            dateStr += "0" + myDate.Month.ToString
        Else
            dateStr += myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr += "0" + myDate.Day.ToString
        Else
            dateStr += myDate.Day.ToString
        End If
        dateStr += myDate.Year.ToString
    End Sub

    ''' <summary>
    ''' Each picker handler keeps its Shared date current so Send sees changes made after Load.
    ''' </summary>
    Private Sub qdtpControlDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qdtpControlDate.ValueChanged
        ctlDate = Me.qdtpControlDate.Value
    End Sub

    Private Sub qdtpStartDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qdtpStartDate.ValueChanged
        startDate = Me.qdtpStartDate.Value
    End Sub

    Private Sub qdtpEndDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qdtpEndDate.ValueChanged
        endDate = Me.qdtpEndDate.Value
    End Sub

    Private Sub qchckBxTerm_CheckedChanged(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) _
        Handles qchckBxTerm.CheckedChanged
        terminateEmp = IIf(Me.qchckBxTerm.Checked, "Y", "N").ToString
    End Sub

    ''' <summary>
    ''' Holds the title at exactly 30 characters: a 5-character title gets 25 trailing blanks, and a
    ''' 35-character title keeps its first 30.
    ''' </summary>
    Private Sub qtxtBxRpTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxRpTitle.TextChanged
        repTitle = Me.qtxtBxRpTitle.Text
        If repTitle.Length > 30 Then
            repTitle = repTitle.Remove(30)
        Else
            Dim length As Integer = repTitle.Length
            For i As Integer = length + 1 To 30
                repTitle += " "
            Next
        End If

    End Sub

    Private Sub qcmbBxMonthL_SelectedIndexChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
        Handles qcmbBxMonthL.SelectedIndexChanged
        ' Index 0 gives 01 and index 11 gives 12; an index of -1 leaves monthL unchanged.
        If Me.qcmbBxMonthL.SelectedIndex > -1 Then
            If Me.qcmbBxMonthL.SelectedIndex + 1 < 10 Then
                monthL = "0" + (Me.qcmbBxMonthL.SelectedIndex + 1).ToString
            Else
                monthL = (Me.qcmbBxMonthL.SelectedIndex + 1).ToString
            End If
        End If
    End Sub

    Private Sub qcmbBxRollCode_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
        Handles qcmbBxRollCode.SelectedIndexChanged
        ' Index 0 leaves codeRoll as it was; any other item gives its first two characters.
        If Me.qcmbBxRollCode.SelectedIndex > 0 Then
            codeRoll = Me.qcmbBxRollCode.SelectedItem.ToString.Substring(0, 2)
        End If

    End Sub

    Private Sub qrdBttnInclude_CheckedChanged(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) _
        Handles qrdBttnInclude.CheckedChanged
        ' CheckedChanged fires on unchecking as well as checking, so lgFlag may also be written
        ' when this button is cleared; LvGpFill then reloads lvGpGet from the boxes.
        lgFlag = "I"
        LvGpEnable(True)
        LvGpFill()
    End Sub

    Private Sub qrdBttnExclude_CheckedChanged(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) _
        Handles qrdBttnExclude.CheckedChanged
        lgFlag = "E"
        LvGpEnable(True)
        LvGpFill()
    End Sub

    ''' <summary>
    ''' Clearing the boxes empties lvGpGet through their TextChanged handlers, then LvGpFill sets
    ''' every entry to two blanks; Send writes 40 blanks either way.
    ''' </summary>
    Private Sub qrdBttnAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qrdBttnAll.CheckedChanged
        lgFlag = "A"
        With Me
            .qtxtBx0.Clear()
            .qtxtBx1.Clear()
            .qtxtBx2.Clear()
            .qtxtBx3.Clear()
            .qtxtBx4.Clear()
            .qtxtBx5.Clear()
            .qtxtBx6.Clear()
            .qtxtBx7.Clear()
            .qtxtBx8.Clear()
            .qtxtBx9.Clear()
            .qtxtBx10.Clear()
            .qtxtBx11.Clear()
            .qtxtBx12.Clear()
            .qtxtBx13.Clear()
            .qtxtBx14.Clear()
            .qtxtBx15.Clear()
            .qtxtBx16.Clear()
            .qtxtBx17.Clear()
            .qtxtBx18.Clear()
            .qtxtBx19.Clear()
        End With
        LvGpEnable(False)
        LvGpFill()
    End Sub

    ''' <summary>
    ''' Include or Exclude copies all twenty boxes; All writes two blanks to each entry; with none
    ''' of the three checked, lvGpGet is left unchanged.
    ''' </summary>
    Private Sub LvGpFill()
        Dim i As Integer
        If Me.qrdBttnInclude.Checked Or Me.qrdBttnExclude.Checked Then
            lvGpGet(0) = Me.qtxtBx0.Text
            lvGpGet(1) = Me.qtxtBx1.Text
            lvGpGet(2) = Me.qtxtBx2.Text
            lvGpGet(3) = Me.qtxtBx3.Text
            lvGpGet(4) = Me.qtxtBx4.Text
            lvGpGet(5) = Me.qtxtBx5.Text
            lvGpGet(6) = Me.qtxtBx6.Text
            lvGpGet(7) = Me.qtxtBx7.Text
            lvGpGet(8) = Me.qtxtBx8.Text
            lvGpGet(9) = Me.qtxtBx9.Text
            lvGpGet(10) = Me.qtxtBx10.Text
            lvGpGet(11) = Me.qtxtBx11.Text
            lvGpGet(12) = Me.qtxtBx12.Text
            lvGpGet(13) = Me.qtxtBx13.Text
            lvGpGet(14) = Me.qtxtBx14.Text
            lvGpGet(15) = Me.qtxtBx15.Text
            lvGpGet(16) = Me.qtxtBx16.Text
            lvGpGet(17) = Me.qtxtBx17.Text
            lvGpGet(18) = Me.qtxtBx18.Text
            lvGpGet(19) = Me.qtxtBx19.Text
        ElseIf Me.qrdBttnAll.Checked Then
            For i = 0 To 19
                lvGpGet(i) = "  "
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each box handler keeps its lvGpGet entry in step with typing, so Send sees codes entered
    ''' after the last LvGpFill.
    ''' </summary>
    Public Sub qtxtBx0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx0.TextChanged
        lvGpGet(0) = Me.qtxtBx0.Text
    End Sub

    Public Sub qtxtBx1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx1.TextChanged
        lvGpGet(1) = Me.qtxtBx1.Text
    End Sub

    Public Sub qtxtBx2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx2.TextChanged
        lvGpGet(2) = Me.qtxtBx2.Text
    End Sub

    Public Sub qtxtBx3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx3.TextChanged
        lvGpGet(3) = Me.qtxtBx3.Text
    End Sub

    Public Sub qtxtBx4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx4.TextChanged
        lvGpGet(4) = Me.qtxtBx4.Text
    End Sub

    Public Sub qtxtBx5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx5.TextChanged
        lvGpGet(5) = Me.qtxtBx5.Text
    End Sub

    Public Sub qtxtBx6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx6.TextChanged
        lvGpGet(6) = Me.qtxtBx6.Text
    End Sub

    Public Sub qtxtBx7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx7.TextChanged
        lvGpGet(7) = Me.qtxtBx7.Text
    End Sub

    Public Sub qtxtBx8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx8.TextChanged
        lvGpGet(8) = Me.qtxtBx8.Text
    End Sub

    Public Sub qtxtBx9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx9.TextChanged
        lvGpGet(9) = Me.qtxtBx9.Text
    End Sub

    Public Sub qtxtBx10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx10.TextChanged
        lvGpGet(10) = Me.qtxtBx10.Text
    End Sub

    Public Sub qtxtBx11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx11.TextChanged
        lvGpGet(11) = Me.qtxtBx11.Text
    End Sub

    Public Sub qtxtBx12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx12.TextChanged
        lvGpGet(12) = Me.qtxtBx12.Text
    End Sub

    Public Sub qtxtBx13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx13.TextChanged
        lvGpGet(13) = Me.qtxtBx13.Text
    End Sub

    Public Sub qtxtBx14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx14.TextChanged
        lvGpGet(14) = Me.qtxtBx14.Text
    End Sub

    Public Sub qtxtBx15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx15.TextChanged
        lvGpGet(15) = Me.qtxtBx15.Text
    End Sub

    Public Sub qtxtBx16_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx16.TextChanged
        lvGpGet(16) = Me.qtxtBx16.Text
    End Sub

    Public Sub qtxtBx17_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx17.TextChanged
        lvGpGet(17) = Me.qtxtBx17.Text
    End Sub

    Public Sub qtxtBx18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx18.TextChanged
        lvGpGet(18) = Me.qtxtBx18.Text
    End Sub

    Public Sub qtxtBx19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBx19.TextChanged
        lvGpGet(19) = Me.qtxtBx19.Text
    End Sub


    ''' <summary>
    ''' The report, detail and show-account handlers keep only the first character of the chosen
    ''' item; an index of -1 leaves the value unchanged.
    ''' </summary>
    Public Sub qcmbBxReport_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
        Handles qcmbBxReport.SelectedIndexChanged
        If Me.qcmbBxReport.SelectedIndex > -1 Then
            report = Me.qcmbBxReport.SelectedItem.ToString.Substring(0, 1)
        End If
    End Sub

    Public Sub qcmbBxDetail_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
        Handles qcmbBxDetail.SelectedIndexChanged
        If Me.qcmbBxDetail.SelectedIndex > -1 Then
            detail = Me.qcmbBxDetail.SelectedItem.ToString.Substring(0, 1)
        End If
    End Sub

    Public Sub qcmbBxShowAc_SelectedIndexChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
        Handles qcmbBxShowAc.SelectedIndexChanged
        If Me.qcmbBxShowAc.SelectedIndex > -1 Then
            showAc = Me.qcmbBxShowAc.SelectedItem.ToString.Substring(0, 1)
        End If
    End Sub

    Public Sub qbttnLvGp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnLvGp.MouseHover

    End Sub

    ''' <summary>
    ''' Returns the array last stored by LvGpRet, as the same array reference.
    ''' </summary>
    Public Shared Function LvGgRevGet() As String()
        Return lvGpRetrieve
    End Function

    Public Shared Sub LvGpRet(ByVal r As String())
        lvGpRetrieve = r
    End Sub

    ''' <summary>
    ''' Resets every control to the Load defaults; each change fires its handler, which rewrites the
    ''' matching Shared field, and the leave-group boxes are cleared last so their lvGpGet entries
    ''' end empty. GetData is not called, so a field whose control was already at its default keeps
    ''' its current value.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtBxRpTitle.Clear()
        Me.qdtpControlDate.Value = DateTime.Today
        Me.qdtpStartDate.Value = DateTime.Today
        Me.qdtpEndDate.Value = DateTime.Today
        Me.qcmbBxMonthL.SelectedIndex = 0
        Me.qcmbBxMonthA.SelectedIndex = 0
        Me.qcmbBxReport.SelectedIndex = 0
        Me.qcmbBxSort.SelectedIndex = 0
        Me.qcmbBxDetail.SelectedIndex = 0
        Me.qcmbBxShowAc.SelectedIndex = 0
        Me.qcmbBxRollCode.SelectedIndex = 0
        Me.qcmbBxSdlCode.SelectedIndex = 0

        Me.qrdBttnL.Checked = True
        Me.qrdBttnInclude.Checked = True
        ' The security default is applied again after Include, as in Load, so it wins over the
        ' Include reset.
        Select Case ABT400LGDefault
            Case "I"
                Me.qrdBttnInclude.Checked = True
            Case "X"
                Me.qrdBttnExclude.Checked = True
            Case "A"
                Me.qrdBttnAll.Checked = True
            Case Else
        End Select

        Me.qchckBxTerm.Checked = False
        Me.qtxtBx0.Clear()
        Me.qtxtBx1.Clear()
        Me.qtxtBx2.Clear()
        Me.qtxtBx3.Clear()
        Me.qtxtBx4.Clear()
        Me.qtxtBx5.Clear()
        Me.qtxtBx6.Clear()
        Me.qtxtBx7.Clear()
        Me.qtxtBx8.Clear()
        Me.qtxtBx9.Clear()
        Me.qtxtBx10.Clear()
        Me.qtxtBx11.Clear()
        Me.qtxtBx12.Clear()
        Me.qtxtBx13.Clear()
        Me.qtxtBx14.Clear()
        Me.qtxtBx15.Clear()
        Me.qtxtBx16.Clear()
        Me.qtxtBx17.Clear()
        Me.qtxtBx18.Clear()
        Me.qtxtBx19.Clear()
    End Sub
#End Region

End Class
