' Flattens the BENSUB report's selection controls into one fixed-width parameter string, and keeps
' those controls in a state that string-building can read. GetData reads almost every value
' through My.Forms.frmReport.BENSUB, the default frmReport instance. The event handlers restrict
' digit-only boxes, snap combo boxes back onto a list item, and re-evaluate the Load and Pay
' Schedules buttons when the year is validated. GetData calls SelectedItem.ToString on three combo
' boxes, so it needs each of them to hold a selection; the LostFocus handlers fall back to index 0
' to help keep that true.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports System.Text

Partial Public Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Appends fields in a fixed order with fixed widths, so position alone identifies each value.
    ''' The stated widths add up to 220 characters: 105 for the header, 40 for ten 4-wide codes, 30
    ''' for fifteen 2-wide codes and 45 for five 9-wide entries. The initial StringBuilder capacity
    ''' of 4000 only presizes the buffer.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)

        With sb
            .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBxRepTitle, TextBox).Text, 30, " "c, True))
            .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBxYr, TextBox).Text, 2, " "c, True))
            ' The pay name is the one value read from Me rather than from the default form
            ' instance.
            .Append(GetFixedLengthString(Me.qcmbBxPayName.SelectedItem.ToString, 6, " "c, True))
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(My.Forms.frmReport.BENSUB.qdtpPayDate.Value), 8, " "c, True))
            ' The two spaces and the literal "000" are constant filler inside the record, not
            ' taken from any control.
            .Append(Space(2))
            .Append("000")
            ' IIf returns Object, so ToString turns the chosen "1" or "0" into text. Each flag
            ' takes one character and is followed by two spaces of filler.
            .Append(GetFixedLengthString(IIf(CType(My.Forms.frmReport.BENSUB.qchkPAY600, CheckBox).Checked, "1", "0").ToString, 1, " "c, True))
            .Append(Space(2))
            .Append(GetFixedLengthString(IIf(CType(My.Forms.frmReport.BENSUB.qchkPAY610, CheckBox).Checked, "1", "0").ToString, 1, " "c, True))
            .Append(Space(2))
            .Append(GetFixedLengthString(IIf(CType(My.Forms.frmReport.BENSUB.qchkPAY620, CheckBox).Checked, "1", "0").ToString, 1, " "c, True))
            .Append(Space(2))
            .Append(GetFixedLengthString(IIf(CType(My.Forms.frmReport.BENSUB.qchkPAY320, CheckBox).Checked, "1", "0").ToString, 1, " "c, True))
            .Append(Space(2))
            ' Both combo boxes must have a selection here, or SelectedItem.ToString fails.
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.qcmbBx510Sort.SelectedItem.ToString(), 1, " "c, True))
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.qcmbBxSsnMask.SelectedItem.ToString, 1, " "c, True))
            .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxNameFrom, TextBox).Text, 20, " "c, True))
            .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxNameTo, TextBox).Text, 20, " "c, True))
            ' A non-empty box is passed to GetFixedLengthString with '0' and False instead of a
            ' space and True. An empty box skips that call and writes four plain spaces, so an
            ' unused slot stays blank in the record. The same pattern repeats for all five control
            ' groups and all five pay locations.
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp1, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp1, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp2, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp2, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp3, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp3, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp4, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp4, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp5, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxCtrlGrp5, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation1, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation1, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation2, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation2, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation3, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation3, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation4, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation4, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation5, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayLocation5, TextBox).Text, 4, "0"c, False))
            Else
                .Append(Space(4))
            End If
            ' Pay codes and the Ret boxes follow the same blank-or-filled rule, but each slot is
            ' only 2 characters wide.
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode1, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode1, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode2, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode2, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode3, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode3, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode4, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode4, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode5, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxPayCode5, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxRet1, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxRet1, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxRet2, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxRet2, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxRet3, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxRet3, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxRet4, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxRet4, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            If CType(My.Forms.frmReport.BENSUB.qtxtBoxRet5, TextBox).Text.Length > 0 Then
                .Append(GetFixedLengthString(CType(My.Forms.frmReport.BENSUB.qtxtBoxRet5, TextBox).Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If
            ' The masked boxes' Text goes in as-is, at 9 characters each.
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.mskSSN1.Text, 9, " "c, True))
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.mskSSN2.Text, 9, " "c, True))
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.mskSSN3.Text, 9, " "c, True))
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.mskSSN4.Text, 9, " "c, True))
            .Append(GetFixedLengthString(My.Forms.frmReport.BENSUB.mskSSN5.Text, 9, " "c, True))
        End With
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Despite its name, this handler is wired to the Ret, PayLocation and PayCode boxes and the
    ''' year box. The control-group boxes are not among them.
    ''' </summary>
    Private Sub qtxtBoxCtrlGrp1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBoxRet5.KeyPress, qtxtBoxRet4.KeyPress, qtxtBoxRet3.KeyPress, qtxtBoxRet2.KeyPress, qtxtBoxRet1.KeyPress, qtxtBoxPayLocation5.KeyPress, qtxtBoxPayLocation4.KeyPress, qtxtBoxPayLocation3.KeyPress, qtxtBoxPayLocation2.KeyPress, qtxtBoxPayLocation1.KeyPress, qtxtBoxPayCode5.KeyPress, qtxtBoxPayCode4.KeyPress, qtxtBoxPayCode3.KeyPress, qtxtBoxPayCode2.KeyPress, qtxtBoxPayCode1.KeyPress, qtxtBxYr.KeyPress
        ' Backspace (Chr(8)) is let through so the user can still delete characters.
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                ' Setting KeyChar to ChrW(0) drops the keystroke. For example, typing "A" adds
                ' nothing, while "7" is accepted.
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub
    Private Sub qcmbBxSsnMask_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Upper-cases what was typed and tries to select the matching item. For example, typing
        ' "y" looks for "Y".
        Me.qcmbBxSsnMask.SelectedItem = Me.qcmbBxSsnMask.Text.ToUpper()
        ' If no item ends up selected, it falls back to the first item so that GetData has a value
        ' to read.
        If Me.qcmbBxSsnMask.SelectedItem Is Nothing Then Me.qcmbBxSsnMask.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Shared by the pay-name and sort combo boxes. It makes the same attempt to match the typed
    ''' text, but without upper-casing it.
    ''' </summary>
    Private Sub qcmbCombo_LostFocus(sender As Object, e As EventArgs) Handles qcmbBxPayName.LostFocus, qcmbBx510Sort.LostFocus
        Try
            ' DirectCast throws if the sender is not a TELTANORComboBox; the Try block catches
            ' that.
            With DirectCast(sender, TELTANORSystem.GUI.Controls.TELTANORComboBox)
                .SelectedItem = .Text
                If .SelectedItem Is Nothing Then .SelectedIndex = 0
            End With
        Catch ex As Exception
            ' Any failure, such as setting SelectedIndex 0 on an empty list, is swallowed and
            ' leaves the selection as it was.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the year box loses focus with validation. It never sets e.Cancel, so focus is
    ''' always allowed to move on.
    ''' </summary>
    Private Sub qtxtBxYr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBxYr.Validating
        Dim sbuffer As String
        ' The time field is set to 1 before SendPage2 runs with an empty buffer.
        time = 1
        sbuffer = ""
        SendPage2(sbuffer)
        ' Resets the pay-name selection to the first item each time the year is validated.
        Me.qcmbBxPayName.SelectedIndex = 0
        Dim strYr As String
        Dim datDate As Date
        ' Trim means a year made only of spaces counts as blank.
        strYr = Trim(Me.qtxtBxYr.Text)
        If strYr <> "" Then
            datDate = Me.qdtpPayDate.DateOnScreen
            ' The Load button is considered only when the on-screen pay date differs from this
            ' fixed date.
            If datDate <> #12/31/1899# Then
                ' Load is enabled only when the year is non-blank, the date check passes and the
                ' pay-name index is above 0. Otherwise it is left as it was.
                If Me.qcmbBxPayName.SelectedIndex > 0 Then
                    Me.qbttnLoad.Enabled = True
                End If
            End If
        Else
            ' A blank year disables both buttons. Pay Schedules is disabled on this path only and
            ' is never re-enabled here.
            Me.qbttnLoad.Enabled = False
            Me.qbttnPaySchedules.Enabled = False
        End If
    End Sub
End Class
