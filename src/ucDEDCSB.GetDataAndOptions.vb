' Builds the fixed-width request message for the DEDCSB report and manages the option combos that
' decide which old and new value inputs the user can edit. Send is the entry point. It joins a
' header made of the literal "00", the zero-padded user district, year and site, 37 blanks and a
' table list with the body that GetData builds from frmReport.DEDCSB. Each Opt/Old/New triple in
' that body corresponds to a combo and its two inputs, and the SelectedIndexChanged handlers
' enable those inputs from the first letter of the chosen item. ClearField puts the control back
' to its defaults and resets every option combo to index 0.
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucDEDCSB
    Inherits UserControl

    ''' <summary>
    ''' Returns the message body, with field values taken from frmReport.DEDCSB. The layout is 2
    ''' district characters, then ten 140-character selection slots, then 1 run-option character and
    ''' 30 report-name characters. That totals 1433 characters when each GetFixedLengthString call
    ''' returns exactly the width it is given.
    ''' </summary>
    Private Function GetData() As String

        ' The capacity of 2000 exceeds the 1433 characters the layout produces, so the builder
        ' does not need to grow while appending.
        Dim strSend As New Text.StringBuilder(2000)

        With strSend
            ' Only the first two characters of the district combo text are sent. Substring throws
            ' if that text is shorter than two characters, so the combo must already hold a value.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.qcboDistrict.Text.Substring(0, 2), 2, " "c, True))
            ' All ten slots, indexes 0 to 9, are written on every call so the body keeps a fixed
            ' length. SelectionFields must therefore have at least ten entries.
            For intLoop As Integer = 0 To 9
                ' A slot counts as used only when its VolDed is not blank after trimming.
                ' Otherwise every other field in that slot is ignored and the slot is sent as 140
                ' spaces.
                If Trim(SelectionFields(intLoop).VolDed) <> "" Then
                    ' Widths in a used slot: VolDed 4, PlanCode 3, ten codes of 2 and two skip
                    ' flags of 1 make 29. Six Opt/Old/New groups of 1+8+8 add 102, Subject 1+1+1
                    ' adds 3, the schedule flag adds 1 and FreqSched 1+2+2 adds 5. The total of
                    ' 140 matches the blank filler, so slot boundaries stay aligned.
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).VolDed, 4, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).PlanCode, 3, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code01, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code02, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code03, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code04, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code05, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code06, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code07, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code08, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code09, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).Code10, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).SkipIH, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).SkipFreq, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployeeOpt, 1, " "c, True))
                    ' Each amount group is a one-letter option followed by an 8-character old
                    ' value and an 8-character new value. The old value is written even when the
                    ' option leaves its input disabled.
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployeeOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployeeNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployerOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployerOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).EmployerNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MinimumOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MinimumOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MinimumNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MaximumOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MaximumOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).MaximumNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).BalanceOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).BalanceOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).BalanceNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).LimitOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).LimitOld, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).LimitNew, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).SubjectOpt, 1, " "c, True))
                    ' Unlike the amount groups, the Subject old and new values take one character
                    ' each.
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).SubjectOld, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).SubjectNew, 1, " "c, True))

                    ' The Y/N flag comes from the control-wide _UsingDedScheds, so every used slot
                    ' in one message carries the same value.
                    If _UsingDedScheds Then
                        .Append("Y")
                    Else
                        .Append("N")
                    End If

                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).FreqSchedOpt, 1, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).FreqSchedOld, 2, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.SelectionFields(intLoop).FreqSchedNew, 2, " "c, True))

                Else
                    ' The blank filler keeps later slots, the run option and the report name at
                    ' their fixed offsets. Dropping it would shift everything after an empty slot.
                    .Append(Space(140))
                End If
            Next intLoop

            ' Only the first letter of the run option is sent. Strings.Left returns an empty
            ' string instead of throwing when the combo text is empty.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.DEDCSB.qcboRunOption.Text, 1), 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DEDCSB.qtxtReportName.Text, 30, " "c, True))
        End With

        Return strSend.ToString

    End Function

    ''' <summary>
    ''' This method is Shared, so it cannot call the instance GetData directly and goes through
    ''' frmReport.DEDCSB instead. The finished message replaces whatever the ByRef argument held.
    ''' The header before the table list is 2+3+4+4+37 = 50 characters when the user values fit
    ''' their pad widths. PadLeft never shortens, so a longer value pushes every later field to the
    ''' right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim intLoop As Integer
        Dim strProg As String = "00"

        ' Values are zero-padded on the left, so a district number of 7 becomes 007 and a site of
        ' 12 becomes 0012.
        Dim strDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        ' The trailing spaces are part of the string and go into the message as they stand.
        Dim strTable As String = "dedcsbst.!pjsch.!pact         "

        Dim strBlanks As String = ""
        ' Builds 37 spaces one at a time. The count fixes the offset of the table list, so
        ' changing it moves every later field.
        For intLoop = 1 To 37
            strBlanks = strBlanks & " "
        Next intLoop

        Dim strData As String = frmReport.DEDCSB.GetData
        msgSend = strProg & strDiNo & strYear & strSite & strBlanks & strTable & strData

    End Sub

    ''' <summary>
    ''' Appends rather than assigns. Month and day are zero-padded to two digits and the year is
    ''' added without padding. For example, month 3 and day 5 append 0305, followed by the year's
    ''' digits, to whatever dateStr already held.
    ''' </summary>
    Private Shared Sub GetDate(myDate As Date, ByRef dateStr As String)

        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If

        dateStr = dateStr & myDate.Year.ToString

    End Sub

    ''' <summary>
    ''' Restores the control's defaults for a fresh entry and sets the current selection back to
    ''' number 1.
    ''' </summary>
    Public Sub ClearField()

        ' The selected tree node's text, compared in lower case, decides the district. For
        ' dedcsbsd the combo goes to intDefaultDistrict. Otherwise its text becomes the user's
        ' district number and name joined by " - ", and GetData later keeps only the first two
        ' characters of it.
        If LCase(frmReport.selTree.ToString) = "dedcsbsd" Then
            qcboDistrict.SelectedIndex = intDefaultDistrict
        Else
            qcboDistrict.Text = TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName
        End If

        qcboRunOption.SelectedIndex = 0
        qtxtReportName.Clear()

        qtxtVolDed.Clear()
        qtxtVolDedName.Clear()
        qtxtPlanCode.Clear()

        qtxtCode01.Clear()
        qtxtCode02.Clear()
        qtxtCode03.Clear()
        qtxtCode04.Clear()
        qtxtCode05.Clear()
        qtxtCode06.Clear()
        qtxtCode07.Clear()
        qtxtCode08.Clear()
        qtxtCode09.Clear()
        qtxtCode10.Clear()

        qchkSkipIH.Checked = False
        qchkSkipFreq.Checked = False

        ClearCurrencyValues()

        ' Setting SelectedIndex raises SelectedIndexChanged only when the index actually changes,
        ' so the handler may not run. Disabling the Old input directly keeps it off even when the
        ' combo was already at index 0.
        qcboEmployeeOpt.SelectedIndex = 0
        qcurEmployeeOld.Enabled = False

        qcboEmployerOpt.SelectedIndex = 0
        qcurEmployerOld.Enabled = False

        qcboMinimumOpt.SelectedIndex = 0
        qcurMinimumOld.Enabled = False

        qcboMaximumOpt.SelectedIndex = 0
        qcurMaximumOld.Enabled = False

        qcboBalanceOpt.SelectedIndex = 0
        qcurBalanceOld.Enabled = False

        qcboLimitOpt.SelectedIndex = 0
        qcurLimitOld.Enabled = False

        ' The Subject inputs are text boxes rather than currency controls, so they are disabled
        ' and emptied here one by one.
        qcboSubjectOpt.SelectedIndex = 0
        qtxtSubjectOld.Enabled = False
        qtxtSubjectOld.Clear()
        qtxtSubjectNew.Clear()

        ' The FreqSched combo goes back to its first item, and its Old box is disabled and both
        ' boxes emptied in the same way as Subject.
        qcboFreqSchedOpt.SelectedIndex = 0
        qtxtFreqSchedOld.Enabled = False
        qtxtFreqSchedOld.Clear()
        qtxtFreqSchedNew.Clear()

        ' The group caption is built from the number just set, so it reads Selection Number 1.
        qtxtSelectionNo.Text = "1"

        grpSelection.Text = "Selection Number " & qtxtSelectionNo.Text

    End Sub

    ''' <summary>
    ''' Sets the two employee amount inputs from the first letter of the chosen item. S enables only
    ''' the new input, R enables both, and any other letter disables both. Enabled inputs turn white
    ''' and disabled ones take the system Control colour. An item must be selected, because ToString
    ''' is called on SelectedItem.
    ''' </summary>
    Private Sub qcboEmployeeOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboEmployeeOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboEmployeeOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurEmployeeNew.Enabled = True
                qcurEmployeeNew.BackColor = Color.White
                qcurEmployeeOld.Enabled = False
                qcurEmployeeOld.BackColor = Color.FromKnownColor(KnownColor.Control)
            Case "R"
                qcurEmployeeOld.Enabled = True
                qcurEmployeeOld.BackColor = Color.White
                qcurEmployeeNew.Enabled = True
                qcurEmployeeNew.BackColor = Color.White
            Case Else
                qcurEmployeeOld.Enabled = False
                qcurEmployeeOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurEmployeeNew.Enabled = False
                qcurEmployeeNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same S/R/other rule to the employer pair, whose values GetData sends as the
    ''' EmployerOld and EmployerNew 8-character fields.
    ''' </summary>
    Private Sub qcboEmployerOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboEmployerOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboEmployerOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurEmployerOld.Enabled = False
                qcurEmployerOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurEmployerNew.Enabled = True
                qcurEmployerNew.BackColor = Color.White
            Case "R"
                qcurEmployerOld.Enabled = True
                qcurEmployerOld.BackColor = Color.White
                qcurEmployerNew.Enabled = True
                qcurEmployerNew.BackColor = Color.White
            Case Else
                qcurEmployerOld.Enabled = False
                qcurEmployerOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurEmployerNew.Enabled = False
                qcurEmployerNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same rule to the balance pair. With S only the new balance is editable, and the
    ''' disabled old input keeps whatever value it last held.
    ''' </summary>
    Private Sub qcboBalanceOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboBalanceOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboBalanceOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurBalanceOld.Enabled = False
                qcurBalanceOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurBalanceNew.Enabled = True
                qcurBalanceNew.BackColor = Color.White
            Case "R"
                qcurBalanceOld.Enabled = True
                qcurBalanceOld.BackColor = Color.White
                qcurBalanceNew.Enabled = True
                qcurBalanceNew.BackColor = Color.White
            Case Else
                qcurBalanceOld.Enabled = False
                qcurBalanceOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurBalanceNew.Enabled = False
                qcurBalanceNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same rule to the minimum pair. Only the first character of the item text is
    ''' compared, so an item must start with S or R to enable anything.
    ''' </summary>
    Private Sub qcboMinimumOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboMinimumOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboMinimumOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurMinimumOld.Enabled = False
                qcurMinimumOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurMinimumNew.Enabled = True
                qcurMinimumNew.BackColor = Color.White
            Case "R"
                qcurMinimumOld.Enabled = True
                qcurMinimumOld.BackColor = Color.White
                qcurMinimumNew.Enabled = True
                qcurMinimumNew.BackColor = Color.White
            Case Else
                qcurMinimumOld.Enabled = False
                qcurMinimumOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurMinimumNew.Enabled = False
                qcurMinimumNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same rule to the maximum pair. Each group's combo changes only its own two
    ''' inputs and leaves the other groups as they are.
    ''' </summary>
    Private Sub qcboMaximumOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboMaximumOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboMaximumOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurMaximumOld.Enabled = False
                qcurMaximumOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurMaximumNew.Enabled = True
                qcurMaximumNew.BackColor = Color.White
            Case "R"
                qcurMaximumOld.Enabled = True
                qcurMaximumOld.BackColor = Color.White
                qcurMaximumNew.Enabled = True
                qcurMaximumNew.BackColor = Color.White
            Case Else
                qcurMaximumOld.Enabled = False
                qcurMaximumOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurMaximumNew.Enabled = False
                qcurMaximumNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same rule to the limit pair, whose old and new values fill the LimitOld and
    ''' LimitNew fields in each used slot.
    ''' </summary>
    Private Sub qcboLimitOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboLimitOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboLimitOpt.SelectedItem.ToString, 1)
            Case "S"
                qcurLimitOld.Enabled = False
                qcurLimitOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurLimitNew.Enabled = True
                qcurLimitNew.BackColor = Color.White
            Case "R"
                qcurLimitOld.Enabled = True
                qcurLimitOld.BackColor = Color.White
                qcurLimitNew.Enabled = True
                qcurLimitNew.BackColor = Color.White
            Case Else
                qcurLimitOld.Enabled = False
                qcurLimitOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qcurLimitNew.Enabled = False
                qcurLimitNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

    ''' <summary>
    ''' The Subject pair uses text boxes instead of currency inputs, matching the one-character
    ''' Subject fields in GetData, but follows the same S/R/other rule.
    ''' </summary>
    Private Sub qcboSubjectOpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboSubjectOpt.SelectedIndexChanged

        Select Case Strings.Left(qcboSubjectOpt.SelectedItem.ToString, 1)
            Case "S"
                qtxtSubjectOld.Enabled = False
                qtxtSubjectOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qtxtSubjectNew.Enabled = True
                qtxtSubjectNew.BackColor = Color.White
            Case "R"
                qtxtSubjectOld.Enabled = True
                qtxtSubjectOld.BackColor = Color.White
                qtxtSubjectNew.Enabled = True
                qtxtSubjectNew.BackColor = Color.White
            Case Else
                qtxtSubjectOld.Enabled = False
                qtxtSubjectOld.BackColor = Color.FromKnownColor(KnownColor.Control)
                qtxtSubjectNew.Enabled = False
                qtxtSubjectNew.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Select

    End Sub

End Class
