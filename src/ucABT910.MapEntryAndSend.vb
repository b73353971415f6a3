' Lets the user give each named slot of a newly chosen group a slot number no greater than
' CurrentBucketSize, and packs the choices into one fixed-width request string. Choosing a group
' in qcmbBxNew looks it up in EntryPoint._LvCodeDictionary for the user's DiNo, shows its
' Hours/Days flag and ten names, stores the flag in newHrDay and opens the map boxes that have a
' name. Each map box's Leave handler checks its entry with MapEntryInvalid and zero-pads it. Send
' then reads the controls together with the currentHrDay and newHrDay fields and joins them in a
' fixed order, and ClearField resets the inputs.
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem

Partial Public Class ucABT910
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills the new-group side from the chosen item and stores its Hours/Days flag in newHrDay,
    ''' which Send writes out later.
    ''' </summary>
    Private Sub qcmbBxNew_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcmbBxNew.SelectedIndexChanged
        'Check the index of the new combo box
        If qcmbBxNew.SelectedIndex = 0 Or qcmbBxNew.SelectedIndex = -1 Then

            NewGpClear()
            MapClear()
            EditMap()
            Me.qtxtBxHrDayN.Clear()

            Exit Sub

        End If

        'Display the Labor Level in the currently selected combo box
        Dim newLvCode As String
        ' The group code is the first two characters of the item text, trimmed; an item shorter
        ' than two characters would make Substring throw.
        newLvCode = qcmbBxNew.SelectedItem.ToString.Substring(0, 2).Trim

        NewGpClear()
        Me.qtxtBxHrDayN.Clear()
        ' A single blank is the Hours/Days flag Send writes when no entry matches this user.
        newHrDay = " "
        ' Ten empty names mean that, without a match, no map box is opened below.
        Dim newNames() As String = {"", "", "", "", "", "", "", "", "", ""}
        For Each ppLvCode As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._LvCodeDictionary
            ' Each value is cast to M_ABT_LV_GROUP before its code is compared, so every entry in
            ' the dictionary must be of that type.
            Dim fetchLvCode As String = CType(ppLvCode.Value, M_ABT_LV_GROUP).LvgCode
            Dim fetchNames() As String = CType(ppLvCode.Value, M_ABT_LV_GROUP).LvgAbbrBcktName
            Dim fetchHrDay As String = CType(ppLvCode.Value, M_ABT_LV_GROUP).LvgHrsDysFlag
            If fetchLvCode = newLvCode Then
                ' Only the group for the signed-in user's DiNo is taken; if several entries match,
                ' the last one enumerated wins.
                If CType(ppLvCode.Value, M_ABT_LV_GROUP).LvgDiNo = TELTANORClass.UserDiNo Then
                    ' A flag other than "H" or "D" leaves the text box empty but is still stored
                    ' in newHrDay.
                    If fetchHrDay = "H" Then
                        qtxtBxHrDayN.Text = "Hours"
                    ElseIf fetchHrDay = "D" Then
                        qtxtBxHrDayN.Text = "Days"
                    End If
                    newHrDay = fetchHrDay
                    ' fetchNames must hold at least ten entries for these indexes.
                    qtxtBxN0.Text = fetchNames(0).Trim
                    qtxtBxN1.Text = fetchNames(1).Trim
                    qtxtBxN2.Text = fetchNames(2).Trim
                    qtxtBxN3.Text = fetchNames(3).Trim
                    qtxtBxN4.Text = fetchNames(4).Trim
                    qtxtBxN5.Text = fetchNames(5).Trim
                    qtxtBxN6.Text = fetchNames(6).Trim
                    qtxtBxN7.Text = fetchNames(7).Trim
                    qtxtBxN8.Text = fetchNames(8).Trim
                    qtxtBxN9.Text = fetchNames(9).Trim
                    newNames = fetchNames
                End If
            End If
        Next
        MapClear()
        EditMap()
        ' Length is tested on the untrimmed name, so a name made only of spaces still opens its
        ' slot; a box is set editable only where the new group has a name in that position.
        If newNames(0).Length > 0 Then
            qtxtBxMap0.Editable = True
        End If
        If newNames(1).Length > 0 Then
            qtxtBxMap1.Editable = True
        End If
        If newNames(2).Length > 0 Then
            qtxtBxMap2.Editable = True
        End If
        If newNames(3).Length > 0 Then
            qtxtBxMap3.Editable = True
        End If
        If newNames(4).Length > 0 Then
            qtxtBxMap4.Editable = True
        End If
        If newNames(5).Length > 0 Then
            qtxtBxMap5.Editable = True
        End If
        If newNames(6).Length > 0 Then
            qtxtBxMap6.Editable = True
        End If
        If newNames(7).Length > 0 Then
            qtxtBxMap7.Editable = True
        End If
        If newNames(8).Length > 0 Then
            qtxtBxMap8.Editable = True
        End If
        If newNames(9).Length > 0 Then
            qtxtBxMap9.Editable = True
        End If
    End Sub
    Private Sub CurrentGpClear()
        Me.qtxtBxC0.Clear()
        Me.qtxtBxC1.Clear()
        Me.qtxtBxC2.Clear()
        Me.qtxtBxC3.Clear()
        Me.qtxtBxC4.Clear()
        Me.qtxtBxC5.Clear()
        Me.qtxtBxC6.Clear()
        Me.qtxtBxC7.Clear()
        Me.qtxtBxC8.Clear()
        Me.qtxtBxC9.Clear()
    End Sub
    Private Sub NewGpClear()
        Me.qtxtBxN0.Clear()
        Me.qtxtBxN1.Clear()
        Me.qtxtBxN2.Clear()
        Me.qtxtBxN3.Clear()
        Me.qtxtBxN4.Clear()
        Me.qtxtBxN5.Clear()
        Me.qtxtBxN6.Clear()
        Me.qtxtBxN7.Clear()
        Me.qtxtBxN8.Clear()
        Me.qtxtBxN9.Clear()
    End Sub
    Private Sub MapClear()
        Me.qtxtBxMap0.Clear()
        Me.qtxtBxMap1.Clear()
        Me.qtxtBxMap2.Clear()
        Me.qtxtBxMap3.Clear()
        Me.qtxtBxMap4.Clear()
        Me.qtxtBxMap5.Clear()
        Me.qtxtBxMap6.Clear()
        Me.qtxtBxMap7.Clear()
        Me.qtxtBxMap8.Clear()
        Me.qtxtBxMap9.Clear()
    End Sub
    ''' <summary>
    ''' The result goes back through the ByRef argument. Both level combos need a selected item of
    ''' at least two characters and qcmbMode a selected value, or the Substring and ToString calls
    ''' throw.
    ''' </summary>
    Friend Sub Send(ByRef msgSend As String)
        Dim i As Integer
        Dim msgTypeCd As String = "00"
        ' PadLeft only widens: DiNo "7" becomes "007", while a value longer than three characters
        ' is sent whole and shifts every later field.
        Dim msgDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim msgYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim msgSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' A fixed literal and nine spaces follow selTree, so this field's width depends on
        ' selTree's length.
        Dim msgPrgmID As String = frmReport.selTree + "st.!pjsch.!pact" + "         "

        Dim msgFill As String = ""
        ' With the padded fields at their widths, the text before msgPrgmID is 2+3+4+4+37 = 50
        ' characters.
        For i = 1 To 37
            msgFill = msgFill + " "
        Next

        Dim msgTitle As String = qtxtBxRpTitle.Text
        ' The title always takes 30 characters: "Payroll" (7) gets 23 spaces from the loop running
        ' 8 to 30, and a 35-character title is cut to its first 30.
        If msgTitle.Length <= 30 Then
            For i = (msgTitle.Length + 1) To 30
                msgTitle = msgTitle + " "
            Next
        Else
            msgTitle = msgTitle.Remove(30)
        End If

        ' One character, "N" or "Y" from the radio buttons, or a blank when neither is checked, as
        ' after ClearField.
        Dim msgAbteQFlag As String
        If qrdBttnN.Checked Then
            msgAbteQFlag = "N"
        ElseIf qrdBttnY.Checked Then
            msgAbteQFlag = "Y"
        Else
            msgAbteQFlag = " "
        End If

        ' Unlike the change handler, these codes are not trimmed, so each stays two characters.
        Dim msgCurrentLvCode As String = qcmbBxCurrent.SelectedItem.ToString.Substring(0, 2)
        Dim msgNewLvCode As String = qcmbBxNew.SelectedItem.ToString.Substring(0, 2)

        ' Each slot defaults to two blanks, which is what an empty box sends.
        Dim msgMap(9) As String
        msgMap(0) = "  "
        msgMap(1) = "  "
        msgMap(2) = "  "
        msgMap(3) = "  "
        msgMap(4) = "  "
        msgMap(5) = "  "
        msgMap(6) = "  "
        msgMap(7) = "  "
        msgMap(8) = "  "
        msgMap(9) = "  "

        ' Two-character text is sent as typed and one-character text is zero-padded ("3" to "03");
        ' text of any other length keeps the two blanks, so the ten slots always total 20
        ' characters.
        If qtxtBxMap0.Text.Length = 2 Then
            msgMap(0) = qtxtBxMap0.Text
        ElseIf qtxtBxMap0.Text.Length = 1 Then
            msgMap(0) = qtxtBxMap0.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap1.Text.Length = 2 Then
            msgMap(1) = qtxtBxMap1.Text
        ElseIf qtxtBxMap1.Text.Length = 1 Then
            msgMap(1) = qtxtBxMap1.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap2.Text.Length = 2 Then
            msgMap(2) = qtxtBxMap2.Text
        ElseIf qtxtBxMap2.Text.Length = 1 Then
            msgMap(2) = qtxtBxMap2.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap3.Text.Length = 2 Then
            msgMap(3) = qtxtBxMap3.Text
        ElseIf qtxtBxMap3.Text.Length = 1 Then
            msgMap(3) = qtxtBxMap3.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap4.Text.Length = 2 Then
            msgMap(4) = qtxtBxMap4.Text
        ElseIf qtxtBxMap4.Text.Length = 1 Then
            msgMap(4) = qtxtBxMap4.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap5.Text.Length = 2 Then
            msgMap(5) = qtxtBxMap5.Text
        ElseIf qtxtBxMap5.Text.Length = 1 Then
            msgMap(5) = qtxtBxMap5.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap6.Text.Length = 2 Then
            msgMap(6) = qtxtBxMap6.Text
        ElseIf qtxtBxMap6.Text.Length = 1 Then
            msgMap(6) = qtxtBxMap6.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap7.Text.Length = 2 Then
            msgMap(7) = qtxtBxMap7.Text
        ElseIf qtxtBxMap7.Text.Length = 1 Then
            msgMap(7) = qtxtBxMap7.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap8.Text.Length = 2 Then
            msgMap(8) = qtxtBxMap8.Text
        ElseIf qtxtBxMap8.Text.Length = 1 Then
            msgMap(8) = qtxtBxMap8.Text.PadLeft(2, "0"c)
        End If
        If qtxtBxMap9.Text.Length = 2 Then
            msgMap(9) = qtxtBxMap9.Text
        ElseIf qtxtBxMap9.Text.Length = 1 Then
            msgMap(9) = qtxtBxMap9.Text.PadLeft(2, "0"c)
        End If
        Dim msgMapped As String = ""
        For i = 0 To 9
            msgMapped = msgMapped + msgMap(i)
        Next
        ' The mode value is inserted at whatever width its string has.
        Dim msgModeFilter As String = qcmbMode.SelectedValue.ToString
        Dim msgDateAccum As String = ""
        ' The end date comes first, then the start date, 10 characters each. The slashes are
        ' quoted so they stay literal under any culture.
        msgDateAccum = Me.qdateEnd.DateOnScreen.ToString("MM'/'dd'/'yyyy") + Me.qdateStart.DateOnScreen.ToString("MM'/'dd'/'yyyy")

        ' Two blanks plus twenty more from the loop over 81 to 100 give 22 trailing blanks.
        Dim msgFill2 As String = "  "
        For i = 81 To 100
            msgFill2 += " "
        Next
        ' Fields are joined with no separators, so position alone marks each one; newHrDay comes
        ' from the qcmbBxNew handler.
        msgSend = msgTypeCd & msgDiNo & msgYear & msgSite & msgFill & msgPrgmID &
                  msgTitle & msgAbteQFlag & currentHrDay & newHrDay & msgCurrentLvCode & msgNewLvCode &
                  msgMapped & msgModeFilter & msgDateAccum & msgFill2
    End Sub
    ''' <summary>
    ''' Setting qcmbBxNew to index 0 raises SelectedIndexChanged if the index changes, and that
    ''' handler's index-0 branch clears the new-group names and map boxes.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtBxRpTitle.Clear()
        Me.qrdBttnN.Checked = False
        Me.qrdBttnY.Checked = False
        Me.qcmbBxCurrent.SelectedIndex = 0
        Me.qcmbBxNew.SelectedIndex = 0
        Me.qtxtBxHrDayC.Clear()
        Me.qtxtBxHrDayN.Clear()
    End Sub
    ''' <summary>
    ''' Zero and numbers above CurrentBucketSize are wiped, and accepted entries are zero-padded.
    ''' With CurrentBucketSize 6, "7" and "0" are cleared and "3" becomes "03". Text that is not
    ''' a whole number is cleared as well.
    ''' </summary>
    Private Sub qtxtBxMap0_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap0.Leave
        ' Empty text skips validation and stays empty; any other text is checked by
        ' MapEntryInvalid.
        If Not String.IsNullOrEmpty(qtxtBxMap0.Text) AndAlso MapEntryInvalid(qtxtBxMap0.Text) Then
            qtxtBxMap0.Clear()
        Else
            ' The length test keeps an empty box from becoming "00"; two-digit entries pass
            ' through PadLeft unchanged.
            If qtxtBxMap0.Text.Length > 0 Then
                qtxtBxMap0.Text = qtxtBxMap0.Text.PadLeft(2, "0"c)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as qtxtBxMap0_Leave for slot 1; the handlers for slots 2 to 9 repeat it on their
    ''' own boxes.
    ''' </summary>
    Private Sub qtxtBxMap1_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap1.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap1.Text) AndAlso MapEntryInvalid(qtxtBxMap1.Text) Then
            qtxtBxMap1.Clear()
        Else
            If qtxtBxMap1.Text.Length > 0 Then
                qtxtBxMap1.Text = qtxtBxMap1.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap2_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap2.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap2.Text) AndAlso MapEntryInvalid(qtxtBxMap2.Text) Then
            qtxtBxMap2.Clear()
        Else
            If qtxtBxMap2.Text.Length > 0 Then
                qtxtBxMap2.Text = qtxtBxMap2.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap3_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap3.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap3.Text) AndAlso MapEntryInvalid(qtxtBxMap3.Text) Then
            qtxtBxMap3.Clear()
        Else
            If qtxtBxMap3.Text.Length > 0 Then
                qtxtBxMap3.Text = qtxtBxMap3.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap4_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap4.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap4.Text) AndAlso MapEntryInvalid(qtxtBxMap4.Text) Then
            qtxtBxMap4.Clear()
        Else
            If qtxtBxMap4.Text.Length > 0 Then
                qtxtBxMap4.Text = qtxtBxMap4.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap5_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap5.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap5.Text) AndAlso MapEntryInvalid(qtxtBxMap5.Text) Then
            qtxtBxMap5.Clear()
        Else
            If qtxtBxMap5.Text.Length > 0 Then
                qtxtBxMap5.Text = qtxtBxMap5.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap6_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap6.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap6.Text) AndAlso MapEntryInvalid(qtxtBxMap6.Text) Then
            qtxtBxMap6.Clear()
        Else
            If qtxtBxMap6.Text.Length > 0 Then
                qtxtBxMap6.Text = qtxtBxMap6.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap7_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap7.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap7.Text) AndAlso MapEntryInvalid(qtxtBxMap7.Text) Then
            qtxtBxMap7.Clear()
        Else
            If qtxtBxMap7.Text.Length > 0 Then
                qtxtBxMap7.Text = qtxtBxMap7.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap8_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap8.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap8.Text) AndAlso MapEntryInvalid(qtxtBxMap8.Text) Then
            qtxtBxMap8.Clear()
        Else
            If qtxtBxMap8.Text.Length > 0 Then
                qtxtBxMap8.Text = qtxtBxMap8.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    Private Sub qtxtBxMap9_Leave(sender As Object, e As EventArgs) Handles qtxtBxMap9.Leave
        If Not String.IsNullOrEmpty(qtxtBxMap9.Text) AndAlso MapEntryInvalid(qtxtBxMap9.Text) Then
            qtxtBxMap9.Clear()
        Else
            If qtxtBxMap9.Text.Length > 0 Then
                qtxtBxMap9.Text = qtxtBxMap9.Text.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Text that fails TryParse, including numbers too large for Integer, short-circuits OrElse
    ''' before the range tests. With CurrentBucketSize 10, "12" is invalid and "10" valid.
    ''' </summary>
    Private Function MapEntryInvalid(text As String) As Boolean
        Dim n As Integer
        Return Not Integer.TryParse(text, n) OrElse n > CurrentBucketSize OrElse n = 0
    End Function

    ''' <summary>
    ''' The message area is cleared only when it shows the Convert Balance prompt, so other error
    ''' messages survive a radio-button change; the Y handler below does the same.
    ''' </summary>
    Private Sub qrdBttnN_CheckedChanged(sender As Object, e As EventArgs) Handles qrdBttnN.CheckedChanged
        If frmReport.errorMsg = "Please select Convert Balance" Then
            frmReport.errorMsg = ""
            frmReport.DisplayMsg(frmReport.errorMsg)
        End If
    End Sub

    Private Sub qrdBttnY_CheckedChanged(sender As Object, e As EventArgs) Handles qrdBttnY.CheckedChanged
        If frmReport.errorMsg = "Please select Convert Balance" Then
            frmReport.errorMsg = ""
            frmReport.DisplayMsg(frmReport.errorMsg)
        End If
    End Sub

End Class
