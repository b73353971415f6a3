' Builds the fixed-width request message that launches the report from the values entered on the
' form's VLD011 control, and limits the numeric text boxes to digits. Send is the entry point: it
' writes a header of an opcode, the padded user number, year and site, blank filler and a fixed
' program-name field, then appends the body produced by GetData. GetData reads every field from
' the frmReport.VLD011 instance, not from Me, so that instance must be the control the user filled
' in. The server data type held by _MySocketProxy decides where the qtxtBenHistFile value goes and
' how long the body is.
Option Explicit On
Imports System.Text
Imports QSSSystem.QSSNetBase
Partial Public Class ucVLD011
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Appends each field at a fixed width so it can be read by position, and the order of the
    ''' Append calls is the layout. Without QDBI the body is 6+1+1+2+2+2+66+30+2+2 = 114 characters.
    ''' With QDBI the first 6 are blank, and 86 blanks plus an 8-wide qtxtBenHistFile field are
    ''' added, giving 208. Changing any width or the order shifts every later field.
    ''' </summary>
    Private Function GetData() As String
        Dim msgData As New StringBuilder(4000)
        With msgData
            ' On QDBI the first six positions stay blank, and the qtxtBenHistFile value is sent in
            ' the QDBI tail instead.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtBenHistFile.Text, 6, " "c, True))
            End If
            ' Sends the tag of the selected combo item, fitted to one character, rather than its
            ' displayed text.
            .Append(GetFixedLengthString(frmReport.VLD011.qcmbLoadEmployeeVD.ListItemTag(frmReport.VLD011.qcmbLoadEmployeeVD.SelectedIndex).ToString, 1, " "c, True))
            .Append(GetFixedLengthString(frmReport.VLD011.qcmbLoadEmployerVD.ListItemTag(frmReport.VLD011.qcmbLoadEmployerVD.SelectedIndex).ToString, 1, " "c, True))
            ' Numeric fields are filled with "0" and text fields with spaces, and the boolean
            ' passed alongside differs between these two kinds the same way throughout.
            .Append(GetFixedLengthString(frmReport.VLD011.qtxtProcMonth.Text, 2, "0"c, False))
            .Append(GetFixedLengthString(frmReport.VLD011.qtxtProcYear.Text, 2, "0"c, False))

            ' Two blank positions between the processing year and the cycle groups.
            .Append(Space(2))

            ' Eleven cycle/month/year triples follow, B then 0 through 9, each value 2 wide, 66
            ' characters in all. A blank or whitespace-only box sends two spaces rather than going
            ' through the zero-filled path, so an empty entry is never sent as zeros. An entry of
            ' 7, by contrast, is zero-filled to width 2.
            If Trim(frmReport.VLD011.qtxtCycleB.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycleB.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMoB.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMoB.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYearB.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYearB.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle0.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle0.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo0.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo0.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear0.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear0.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle1.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle1.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo1.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo1.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear1.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear1.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle2.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle2.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo2.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo2.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear2.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear2.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle3.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle3.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo3.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo3.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear3.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear3.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle4.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle4.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo4.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo4.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear4.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear4.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle5.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle5.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo5.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo5.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear5.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear5.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle6.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle6.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo6.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo6.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear6.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear6.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle7.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle7.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo7.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo7.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear7.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear7.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle8.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle8.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo8.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo8.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear8.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear8.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtCycle9.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtCycle9.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtMo9.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtMo9.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            If Trim(frmReport.VLD011.qtxtYear9.Text) <> "" Then
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtYear9.Text, 2, "0"c, False))
            Else
                .Append(Space(2))
            End If

            ' The report title is 30 characters and space filled. The two deduction period values
            ' after it are not blank-checked, so an empty box goes through the zero-filled path
            ' like any other entry.
            .Append(GetFixedLengthString(frmReport.VLD011.qtxtBxRpTitle.Text, 30, " "c, True))
            .Append(GetFixedLengthString(frmReport.VLD011.qtxtDedProcFrom.Text, 2, "0"c, False))
            .Append(GetFixedLengthString(frmReport.VLD011.qtxtDedProcTo.Text, 2, "0"c, False))
            ' The QDBI tail is 86 blanks, then qtxtBenHistFile in 8 positions. It is the only
            ' place that value appears when the leading six positions were left blank.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                .Append(Space(86))
                .Append(GetFixedLengthString(frmReport.VLD011.qtxtBenHistFile.Text, 8, " "c, True))
            End If
        End With
        Return msgData.ToString

    End Function
    ''' <summary>
    ''' Shared, so callers need no instance; it reads frmReport.VLD011 and returns the message
    ''' through the ByRef argument. PadLeft only pads and never cuts, so user values longer than 3,
    ''' 4 and 4 characters lengthen the header and shift everything after it. With those widths the
    ''' header is 2+3+4+4+37+30 = 80 characters before the GetData body.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' Fixed opcode placed at the very start of the message.
        Dim strMsgOpCodeReportLaunch As String = "00"
        Dim strMsgUserData As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(3, "0")
        Dim strMsgUserYear As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(4, "0")
        Dim strMsgUserSite As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0")
        ' Program name literal, padded with trailing spaces to fill a 30-character field.
        Dim strMsgProgramName As String = "vld011st.!pjsch.!pact         "
        Dim strMsgData As String = frmReport.VLD011.GetData
        ' Thirty-seven blanks sit between the site and the program name, keeping the program name
        ' at a fixed offset.
        msgSend = strMsgOpCodeReportLaunch & strMsgUserData & strMsgUserYear & strMsgUserSite & Space(37) & strMsgProgramName & strMsgData

    End Sub

    ''' <summary>
    ''' One handler serves all cycle, month, year, processing and deduction boxes. Backspace and the
    ''' characters "0" through "9" pass through unchanged, and any other typed character is replaced
    ''' before the box receives it. Comparison is by character code, so only those ten digits fall
    ''' inside the range.
    ''' </summary>
    Private Sub numericfield_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtProcYear.KeyPress, qtxtMo9.KeyPress, qtxtCycle9.KeyPress, qtxtYear9.KeyPress, qtxtProcMonth.KeyPress, qtxtDedProcTo.KeyPress, qtxtDedProcFrom.KeyPress, qtxtYear8.KeyPress, qtxtMo8.KeyPress, qtxtCycle8.KeyPress, qtxtYear7.KeyPress, qtxtMo7.KeyPress, qtxtCycle7.KeyPress, qtxtYear6.KeyPress, qtxtMo6.KeyPress, qtxtCycle6.KeyPress, qtxtYear5.KeyPress, qtxtMo5.KeyPress, qtxtCycle5.KeyPress, qtxtYear4.KeyPress, qtxtMo4.KeyPress, qtxtCycle4.KeyPress, qtxtYearB.KeyPress, qtxtMoB.KeyPress, qtxtCycleB.KeyPress, qtxtYear3.KeyPress, qtxtMo3.KeyPress, qtxtCycle3.KeyPress, qtxtYear2.KeyPress, qtxtMo2.KeyPress, qtxtCycle2.KeyPress, qtxtYear1.KeyPress, qtxtMo1.KeyPress, qtxtCycle1.KeyPress, qtxtYear0.KeyPress, qtxtMo0.KeyPress, qtxtCycle0.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            If (e.KeyChar < "0") Or (e.KeyChar > "9") Then
                e.KeyChar = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the entry fields by passing this control's child controls to ClearControls2.
    ''' </summary>
    Public Sub ClearField()
        ClearControls2(Me.Controls)
    End Sub

End Class
