' Builds the fixed-width request text for this report from its input controls and wraps it in a
' routing header for sending. On load, the run-mode list is filled and the date is cleared. Send
' is shared: it calls GetData on the default form instance My.Forms.frmReport.ABTI10, not on the
' calling object, so the values come from the controls on that form. Every field is padded to a
' set width, so field order and widths set each value's position in the string. ClearField resets
' the inputs to their load-time state.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucABTI10
    Dim holdLDistrictName As String

    Private _IsSearching As Boolean = False, _IsProcessing As Boolean = False
    Private _dtRunMode As New DataTable
    Private _UserSec As String

    Private intDistrictDefault As Integer

    Private Sub ucPDR100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        UcMFWorkLocation1.lblEmployer.Text = "Site:"
        qdateControlDate.ClearDate()
    End Sub
    ''' <summary>
    ''' Fills the mode list with two fixed entries. Key "1" or "2" becomes the first character of
    ''' the request, and "1" is selected by default.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Dim dr As DataRow
        With _dtRunMode
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            dr = .NewRow
            dr.Item("Key") = "1"
            dr.Item("Description") = "Report Only"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "2"
            dr.Item("Description") = "Create download files and Report"
            .Rows.Add(dr)
        End With
        qcmbMode.DataSource = _dtRunMode
        qcmbMode.ValueMember = "Key"
        qcmbMode.DisplayMember = "Description"
        qcmbMode.SelectedValue = "1"
    End Sub

    ''' <summary>
    ''' Appends each field in a fixed order with a fixed width. PadLeft and PadRight only pad and
    ''' never cut, so input longer than its width pushes every later field out of place.
    ''' </summary>
    Private Function GetData() As String
        Dim s As New System.Text.StringBuilder(4000)

        With My.Forms.frmReport.ABTI10
            'Data
            s.Append(.qcmbMode.SelectedValue)
            s.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " ", True))

            ' Adds 24 blank filler characters after the 30-character title.
            s.Append(Space(24))

            'Work Locations
            Dim wl(20) As String
            ' GetValues replaces the array declared above. The loop reads indices 0 to 19, so the
            ' returned array needs at least 20 entries. Each code is zero-filled to 4 characters,
            ' so "12" becomes "0012", giving 80 characters in all.
            wl = .UcMFWorkLocation1.GetValues(True)
            For i As Integer = 0 To 19
                s.Append(wl(i).PadLeft(4, "0"))
            Next
            Dim bu() As String
            bu = .UcMFBargainingUnit1.GetValues(True)
            ' Ten bargaining units and then ten salary schedules follow, each zero-filled to 2
            ' characters, for 20 characters per block.
            For i As Integer = 0 To 9
                s.Append(bu(i).PadLeft(2, "0"))
            Next
            Dim ss() As String
            ss = .UcMFSalarySchedule1.GetValues(True)
            For i As Integer = 0 To 9
                s.Append(ss(i).PadLeft(2, "0"))
            Next
            s.Append(.qtxtFY.Text.PadLeft(2, "0"))
            ' Writes the date text followed by two spaces. A date that is not valid gives ten
            ' spaces instead.
            If IsDate(.qdateControlDate.DateOnScreen) Then
                s.Append(getMMDDCCYYStringFromDate(.qdateControlDate.DateOnScreen))
                s.Append(Space(2))
            Else
                s.Append(Space(10))
            End If
            s.Append(.qtxtFlag.Text.PadRight(2, " "))

            s.Append(Space(49))
            ' Three one-character flags record which of site, teacher and substitute hold
            ' non-blank text: "1" when filled, a space when blank.
            If Not .qtxtSite.Text Is Nothing AndAlso Not Trim(.qtxtSite.Text) = "" Then
                s.Append("1")
            Else
                s.Append(Space(1))
            End If

            If Not .qtxtTeacher.Text Is Nothing AndAlso Not Trim(.qtxtTeacher.Text) = "" Then
                s.Append("1")
            Else
                s.Append(Space(1))
            End If

            If Not .qtxtSubstitute.Text Is Nothing AndAlso Not Trim(.qtxtSubstitute.Text) = "" Then
                s.Append("1")
            Else
                s.Append(Space(1))
            End If

            ' For servers other than QDBI, each filled name is upper-cased and ".HISTORY" is
            ' added, so "abc" becomes "ABC.HISTORY" padded to 17. Blank names become 17 spaces.
            ' For QDBI, the names are padded exactly as typed.
            If EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Then

                If Not .qtxtSite.Text Is Nothing AndAlso Not Trim(.qtxtSite.Text) = "" Then
                    s.Append((.qtxtSite.Text.ToUpper + ".HISTORY").PadRight(17, " "))
                Else
                    s.Append(Space(17))
                End If

                If Not .qtxtTeacher.Text Is Nothing AndAlso Not Trim(.qtxtTeacher.Text) = "" Then
                    s.Append((.qtxtTeacher.Text.ToUpper + ".HISTORY").PadRight(17, " "))
                Else
                    s.Append(Space(17))
                End If

                If Not .qtxtSubstitute.Text Is Nothing AndAlso Not Trim(.qtxtSubstitute.Text) = "" Then
                    s.Append((.qtxtSubstitute.Text.ToUpper + ".HISTORY").PadRight(17, " "))
                Else
                    s.Append(Space(17))
                End If

            Else

                s.Append(.qtxtSite.Text.PadRight(17, " "))
                s.Append(.qtxtTeacher.Text.PadRight(17, " "))
                s.Append(.qtxtSubstitute.Text.PadRight(17, " "))

            End If

        End With

        Return s.ToString
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strCompany As String = "00"
        ' The header holds company "00", a 3-digit district, a 4-digit year, a 4-digit site, 37
        ' spaces and the section text, and the report data comes after it.
        Dim strDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim strSite As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim section As String = "abti10st.!pjsch.!pact         "
        Dim ReportSearchData As String = My.Forms.frmReport.ABTI10.GetData()
        'send
        msgSend = strCompany & strDiNo & strYear & strSite & Space(37) & section & ReportSearchData
    End Sub

    ''' <summary>
    ''' Sets each input back to the state it has after load, including run mode "1".
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qcmbMode.SelectedValue = "1"
        qtxtSite.Text = ""
        qtxtTeacher.Text = ""
        qtxtSubstitute.Text = ""
        qtxtFY.Text = ""
        qtxtFlag.Text = ""
        qdateControlDate.ClearDate()
        UcMFWorkLocation1.ClearField()
        UcMFSalarySchedule1.ClearField()
        UcMFBargainingUnit1.ClearField()
    End Sub

    ''' <summary>
    ''' Blocks every key outside the digits 0 to 9, but lets backspace (code 8) through so input can
    ''' still be edited.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFlag.KeyPress, qtxtFY.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        '8 = key backspace for non-numeric characters
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

End Class
