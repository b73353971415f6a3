' Fills the district dropdown and the ten qcmbSSNDi lists, and filters input in the
' effective-year, pay code and pay location boxes. LoadDistrictDropdown reads _DistrictDictionary
' and keeps only entries that pass IsDistrictAllowed. It then selects the same index in all eleven
' combos and stores that index in intdistrictdefault. The two buttons open a frmMasterFileSelect
' window linked to frmReport. The key handlers keep typed input to digits, and leaving the year
' box expands a short entry to a four-digit year.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetShared
Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Each entry is built as "No - Name" and added to qcmbDistrict and the ten qcmbSSNDi combos in
    ''' the same order, so one index can be applied to all eleven at the end. Duplicates are checked
    ''' only against qcmbDistrict. Example: allowed districts 01 and 02 with UserDiNo 02 give the
    ''' list 01, 02, "00 - All Districts", and index 1 is selected.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim District As String = Nothing
        Dim sb As New System.Text.StringBuilder
        Dim added000 As Boolean = False
        With qcmbDistrict
            .Items.Clear()
            For Each Item As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Select Case CType(Item.Value, Databases.PERPAY.DISTRICT).No
                    Case UserDiNo
                        ' holdLDistrictName is set only when an entry's No equals UserDiNo, even
                        ' if that district is not allowed. Otherwise the entries built later from
                        ' it use whatever value the field already holds.
                        holdLDistrictName = CType(Item.Value, Databases.PERPAY.DISTRICT).Name
                End Select
                If IsDistrictAllowed(CType(Item.Value, Databases.PERPAY.DISTRICT).No) Then
                    District = CType(Item.Value, Databases.PERPAY.DISTRICT).No & " - " & CType(Item.Value, Databases.PERPAY.DISTRICT).Name
                    If Not .Items.Contains(District) Then
                        ' This flag records that a real 00 district was listed, so the generic "00
                        ' - All Districts" line is not appended as a second 00 entry.
                        If CType(Item.Value, Databases.PERPAY.DISTRICT).No = "00" Then added000 = True
                        .Items.Add(District)
                        qcmbSSNDi1.Items.Add(District)
                        qcmbSSNDi2.Items.Add(District)
                        qcmbSSNDi3.Items.Add(District)
                        qcmbSSNDi4.Items.Add(District)
                        qcmbSSNDi5.Items.Add(District)
                        qcmbSSNDi6.Items.Add(District)
                        qcmbSSNDi7.Items.Add(District)
                        qcmbSSNDi8.Items.Add(District)
                        qcmbSSNDi9.Items.Add(District)
                        qcmbSSNDi10.Items.Add(District)
                    End If
                End If
            Next Item
            ' When no district is allowed, the user's own district is listed alone. Because
            ' added000 is still False, the 00 entry follows it, and the user's entry sits at index
            ' 0.
            If .Items.Count = 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi1.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi2.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi3.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi4.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi5.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi6.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi7.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi8.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi9.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi10.Items.Add(UserDiNo & " - " & holdLDistrictName)
            End If
            If Not added000 Then
                District = "00 - All Districts"
                .Items.Add(District)
                qcmbSSNDi1.Items.Add(District)
                qcmbSSNDi2.Items.Add(District)
                qcmbSSNDi3.Items.Add(District)
                qcmbSSNDi4.Items.Add(District)
                qcmbSSNDi5.Items.Add(District)
                qcmbSSNDi6.Items.Add(District)
                qcmbSSNDi7.Items.Add(District)
                qcmbSSNDi8.Items.Add(District)
                qcmbSSNDi9.Items.Add(District)
                qcmbSSNDi10.Items.Add(District)
            End If
            ' Selection stops at the first match through Exit Sub, so index stays -1 only when no
            ' entry starts with the user's code.
            Dim index As Integer = -1
            For i As Integer = 0 To .Items.Count - 1
                ' Every entry is "code - name", so the code up to " - " is matched whatever its
                ' length. When UserDiNo is "00", the 00 entry is the one selected.
                If CStr(.Items(i)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    intdistrictdefault = i
                    .SelectedIndex = i
                    qcmbSSNDi1.SelectedIndex = i
                    qcmbSSNDi2.SelectedIndex = i
                    qcmbSSNDi3.SelectedIndex = i
                    qcmbSSNDi4.SelectedIndex = i
                    qcmbSSNDi5.SelectedIndex = i
                    qcmbSSNDi6.SelectedIndex = i
                    qcmbSSNDi7.SelectedIndex = i
                    qcmbSSNDi8.SelectedIndex = i
                    qcmbSSNDi9.SelectedIndex = i
                    qcmbSSNDi10.SelectedIndex = i
                    index = i
                    Exit Sub
                End If
            Next i
            ' This branch is reached when some districts were allowed but not the user's, and
            ' UserDiNo is not 00, since a 00 user always matches the 00 entry. Example: with only
            ' 01 allowed and UserDiNo 03, the list is 01, 00, then the appended 03 entry at index
            ' 2, which the repeated search selects.
            If index < 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi1.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi2.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi3.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi4.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi5.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi6.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi7.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi8.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi9.Items.Add(UserDiNo & " - " & holdLDistrictName)
                qcmbSSNDi10.Items.Add(UserDiNo & " - " & holdLDistrictName)
                For i As Integer = 0 To .Items.Count - 1
                    If CStr(.Items(i)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        intdistrictdefault = i
                        .SelectedIndex = i
                        qcmbSSNDi1.SelectedIndex = i
                        qcmbSSNDi2.SelectedIndex = i
                        qcmbSSNDi3.SelectedIndex = i
                        qcmbSSNDi4.SelectedIndex = i
                        qcmbSSNDi5.SelectedIndex = i
                        qcmbSSNDi6.SelectedIndex = i
                        qcmbSSNDi7.SelectedIndex = i
                        qcmbSSNDi8.SelectedIndex = i
                        qcmbSSNDi9.SelectedIndex = i
                        qcmbSSNDi10.SelectedIndex = i
                        index = i
                        Exit Sub
                    End If
                Next i
            End If
        End With
    End Sub
    ''' <summary>
    ''' The selector is opened with Show, so this handler returns at once. The window receives
    ''' frmReport through _frmReport. selTree must hold at least six characters, or Substring throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub qbttnPayCode_Click(sender As Object, e As System.EventArgs) Handles qbttnPayCode.Click
        Dim lMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        lMasterFile._frmReport = frmReport
        lMasterFile.Show()
    End Sub
    ''' <summary>
    ''' This matches the pay code button except for the "pay location" string passed to
    ''' frmMasterFileSelect.
    ''' </summary>
    Private Sub qbttnPayLocation_Click(sender As Object, e As System.EventArgs) Handles qbttnPayLocation.Click
        Dim lMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay location", "")
        lMasterFile._frmReport = frmReport
        lMasterFile.Show()
    End Sub
    ''' <summary>
    ''' The month and day are zero-padded to two digits and joined without separators, followed by
    ''' Year.ToString: month 3 and day 5 become 0305 before the year. A year below 1000 therefore
    ''' yields fewer than eight characters.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        'returns month, day and year formatted in string concatenation
        Dim myString As String = ""
        If myDate.Month.ToString.Length < 2 Then
            myString = myString & "0" & myDate.Month.ToString
        Else
            myString = myString & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            myString = myString & "0" & myDate.Day.ToString
        Else
            myString = myString & myDate.Day.ToString
        End If
        myString = myString & myDate.Year.ToString
        Return myString
    End Function

    ''' <summary>
    ''' Setting SuppressKeyPress also cancels the KeyPress event, so a blocked key never reaches the
    ''' box's text.
    ''' </summary>
    Private Sub qtxtEffectiveYear_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles qtxtEffectiveYear.KeyDown
        ' Keys outside this list are suppressed, as are the top-row digits pressed with shift.
        ' Digits from both key rows, backspace, delete, and the left and right arrows get through.
        If Not (e.KeyCode = System.Windows.Forms.Keys.Back Or _
            e.KeyCode = System.Windows.Forms.Keys.Delete Or _
            e.KeyCode = System.Windows.Forms.Keys.Left Or _
            e.KeyCode = System.Windows.Forms.Keys.Right Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad0 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad1 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad2 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad3 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad4 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad5 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad6 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad7 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad8 Or _
            e.KeyCode = System.Windows.Forms.Keys.NumPad9 Or _
            e.KeyCode = System.Windows.Forms.Keys.D0 Or _
            e.KeyCode = System.Windows.Forms.Keys.D1 Or _
            e.KeyCode = System.Windows.Forms.Keys.D2 Or _
            e.KeyCode = System.Windows.Forms.Keys.D3 Or _
            e.KeyCode = System.Windows.Forms.Keys.D4 Or _
            e.KeyCode = System.Windows.Forms.Keys.D5 Or _
            e.KeyCode = System.Windows.Forms.Keys.D6 Or _
            e.KeyCode = System.Windows.Forms.Keys.D7 Or _
            e.KeyCode = System.Windows.Forms.Keys.D8 Or _
            e.KeyCode = System.Windows.Forms.Keys.D9) Or _
            (e.Shift And e.KeyCode >= System.Windows.Forms.Keys.D0 And e.KeyCode <= System.Windows.Forms.Keys.D9) _
            Then e.SuppressKeyPress = True
    End Sub

    ''' <summary>
    ''' Years 0 to 49 become 2000 to 2049 and 50 to 99 become 1950 to 1999; 100 and above are left
    ''' as typed. Order matters: after the first step the value is at least 2000, so the second
    ''' check does not apply. Reversed, 25 would become 1925. CInt needs numeric text, and the
    ''' KeyDown filter limits typed keys to digits.
    ''' </summary>
    Private Sub qtxtEffectiveYear_LostFocus(sender As Object, e As System.EventArgs) Handles qtxtEffectiveYear.LostFocus
        With qtxtEffectiveYear
            If Trim(.Text) <> "" Then
                If CInt(.Text) < 50 Then .Text = CStr(CInt(.Text) + 2000)
                If CInt(.Text) < 100 Then .Text = CStr(CInt(.Text) + 1900)
            End If
        End With
    End Sub

    ''' <summary>
    ''' This handler serves the five pay code and five pay location boxes. Any character other than
    ''' 0 to 9 or backspace is replaced with NullChar, so the box receives no character for that
    ''' key.
    ''' </summary>
    Private Sub qtxtBoxCtrlGrp1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPayCode5.KeyPress, qtxtPayCode4.KeyPress, qtxtPayCode3.KeyPress, qtxtPayCode2.KeyPress, qtxtPayCode1.KeyPress, qtxtPayLocation5.KeyPress, qtxtPayLocation4.KeyPress, qtxtPayLocation3.KeyPress, qtxtPayLocation2.KeyPress, qtxtPayLocation1.KeyPress
        If e.KeyChar <> ControlChars.Back AndAlso (e.KeyChar < "0" Or e.KeyChar > "9") Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

End Class
