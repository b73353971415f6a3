' Collects report parameters in a user control and turns them into a fixed-width request message.
' On load the start and end dates are cleared and the transaction type and site combo boxes are
' filled. ClearField later restores those same defaults. Send builds a header from the current
' user's code, year and site, then appends GetData's payload. GetData reads its values from the
' instance at frmReport.PTA200, not from Me.
Imports QSSSystem.QSSNetBase

Public Class ucPTA200
    Dim dtTransactionType As New DataTable("dtTransactionType")
    ''' <summary>
    ''' Binds the site combo to the shared pay location table through a view, so it can be sorted
    ''' without reordering the table's rows.
    ''' </summary>
    Dim dvLoc As New DataView(_PayLocationDataTable)

    Private Sub ucBM0220_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qbttnPaySched.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        ' Both dates start blank rather than showing a default date.
        qdateStart.ClearDate()
        qdateEnd.ClearDate()
        LoadHardCodedDropDowns()

    End Sub

    Private Sub qbttnPaySched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySched.Click
        ' The form is shown non-modally, so this handler returns at once; it reaches the owning
        ' report form through _frmReport.
        Dim frm As New frmMasterFileSelect("pta200", "pay schedule", "")
        frm._frmReport = frmReport
        frm.Show()

    End Sub

    Private Sub LoadHardCodedDropDowns()
        With dtTransactionType
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim dr As DataRow = .NewRow
            dr("Key") = "T"
            dr("Description") = "Time Cards Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "A"
            dr("Description") = "Attendance Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "B"
            dr("Description") = "Both"
            .Rows.Add(dr)
        End With
        With qcmbTransactionType
            .DataSource = dtTransactionType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' "T" (Time Cards Only) is the default, and ClearField sets it again.
            .SelectedValue = "T"
        End With

        ' The "All Sites" row uses key "0", which GetData and ClearField both treat as the no-site
        ' choice.
        Dim dr2 As DataRow = _PayLocationDataTable.NewRow
        dr2("KeyCol") = "0"
        dr2("Description") = "All Sites"
        dr2("ComboBoxDescription") = "All Sites"
        _PayLocationDataTable.Rows.Add(dr2)
        dvLoc.Sort = "KeyCol asc"
        With qcmbSite
            .DataSource = dvLoc
            .ValueMember = "KeyCol"
            .DisplayMember = "ComboBoxDescription"
            .SelectedValue = "0"
        End With
    End Sub

    ''' <summary>
    ''' Appends fields in a fixed order with fixed widths: batch 4, site 4, start date, 2 blanks,
    ''' end date, 2 blanks, 1-character type, ten pay type codes of 4, then twelve schedules of 6.
    ''' </summary>
    Private Function GetData() As String
        Dim msgText As New System.Text.StringBuilder(4000)
        With frmReport.PTA200
            msgText.Append(CoreRoutines.GetFixedLengthString(.txtBatch.Text, 4, "0"c, False))
            ' For "All Sites" the site field is sent as four blanks instead of a code.
            If .qcmbSite.SelectedValue.ToString = "0" Then
                msgText.Append(Space(4))
            Else
                msgText.Append(CoreRoutines.GetFixedLengthString(.qcmbSite.SelectedValue.ToString, 4, " "c, False))
            End If
            msgText.Append(getMMDDCCYYStringFromDate(.qdateStart.DateOnScreen))
            msgText.Append(Space(2))
            msgText.Append(getMMDDCCYYStringFromDate(.qdateEnd.DateOnScreen))
            msgText.Append(Space(2))
            msgText.Append(.qcmbTransactionType.SelectedValue.ToString)

            ' The declared array is replaced by GetValues' result; only indexes 0 to 4 are read,
            ' so each pay type control must return at least five values.
            Dim values(10) As String
            values = .UcMFPayType1.GetValues(True)
            For i As Integer = 0 To 4
                msgText.Append(CoreRoutines.GetFixedLengthString(values(i), 4, " "c, True))
            Next
            values = .UcMFPayType2.GetValues(True)
            For i As Integer = 0 To 4
                msgText.Append(CoreRoutines.GetFixedLengthString(values(i), 4, " "c, True))
            Next

            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched1.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched2.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched3.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched4.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched5.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched6.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched7.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched8.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched9.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched10.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched11.Text, 6, " "c, True))
            msgText.Append(CoreRoutines.GetFixedLengthString(.qtxtPaySched12.Text, 6, " "c, True))
        End With
        Return msgText.ToString
    End Function

    ''' <summary>
    ''' Returns its result through msgSend. The header is "00", the user code padded to 3, the year
    ''' padded to 4 and the site padded to 4, then 37 blanks and a blank-padded function name. For
    ''' example, a user code of "7" becomes "007". PadLeft never truncates, so a longer value shifts
    ''' every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim szId As String = "00"
        Dim szUsercode As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim szUseryear As String = QSSClass.UserYear.PadLeft(4, "0"c)
        Dim szSitecode As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim szFunctionname As String = "pta200st.!pjsch.!pact         "
        Dim szData As String = frmReport.PTA200.GetData
        msgSend = szId & szUsercode & szUseryear & szSitecode & Space(37) & szFunctionname & szData

    End Sub

    Public Sub ClearField()
        ' The combo boxes and pay type controls need explicit resets after the generic clear,
        ' matching the load-time defaults.
        ClearControls2(Me.Controls)
        Me.qcmbTransactionType.SelectedValue = "T"
        Me.qcmbSite.SelectedValue = "0"
        UcMFPayType1.ClearField()
        UcMFPayType2.ClearField()
    End Sub


End Class
