' Provides a report-request panel whose inputs are packed into a fixed-width request string. On
' load, the cutoff date is cleared and the sort combo is bound to three hard-coded choices held in
' _dtSort. Send builds the request string. It reads the user's number, year and site, then calls
' GetData on the frmReport.PAT500 instance, not on the caller. GetData reads that same instance's
' controls, so the instance must be loaded first.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPAT500

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdtpCutoffDate.ClearDate()
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()

        Dim dtTable As DataTable = _dtSort
        ' Clear removes only the rows, so the columns added next stay in place.
        dtTable.Clear()

        'DataTables for the HardCode combo boxes
        dtTable.Columns.Add("Key", Type.GetType("System.String"))
        dtTable.Columns.Add("Description", Type.GetType("System.String"))

        Dim dtRow As DataRow = dtTable.NewRow
        dtRow("Key") = "1"
        dtRow("Description") = "Employee Name"
        dtTable.Rows.Add(dtRow)

        dtRow = dtTable.NewRow
        dtRow("Key") = "2"
        dtRow("Description") = "Location Name/Employee Name"
        dtTable.Rows.Add(dtRow)

        dtRow = dtTable.NewRow
        dtRow("Key") = "3"
        dtRow("Description") = "Location Number/Employee Name"
        dtTable.Rows.Add(dtRow)

        'Load the HardCodeed combo boxes
        With qcmbSort
            .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any error while selecting the first entry is ignored, so loading still finishes.
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub
    Friend Sub ClearField()
        qtxtBxRepTitle.Text = ""
        UcMFReportCode1.ClearField()
        UcMFWorkLocation1.ClearField()
        ' "1" matches the Key of the "Employee Name" row, the same row chosen by default on load.
        qcmbSort.SelectedValue = "1"
        qchkPrintMismatches.Checked = False
        qdtpCutoffDate.ClearDate()
    End Sub


    ''' <summary>
    ''' Shared by the loader and the combo's DataSource, so the combo always shows these rows.
    ''' </summary>
    Private _dtSort As New DataTable("Sort")
    Private dcCheckBox As New DataGridViewCheckBoxColumn

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Public Shared Sub Send(ByRef msgSend As String)

        Dim strJunk As String
        Dim strProgCode As String
        Dim strParamDelimeter As String
        Dim strUserDINo As String
        Dim strUserYear As String
        Dim strUserSite As String
        Dim n As Integer
        Dim strParam As String

        strJunk = "00"
        ' Each value is zero-padded to a fixed width. For example, a user number of "7" becomes
        ' "007".
        strUserDINo = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        strUserYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        strUserSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strProgCode = "pat500st.!pjsch.!pact         "
        strParamDelimeter = ""

        ' Adds 37 spaces between the site and the program code to keep the field positions fixed.
        For n = 1 To 37
            strParamDelimeter = strParamDelimeter + " "
        Next n

        strParam = frmReport.PAT500.GetData()

        msgSend = strJunk + strUserDINo + strUserYear + strUserSite + strParamDelimeter + strProgCode + strParam

    End Sub

    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(4000)

        Dim s(10) As String
        Dim i As Integer

        ' Each field is padded to its fixed width so later fields start at known offsets.
        With frmReport.PAT500
            sb.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))                       ' description
            sb.Append(getMMDDCCYYStringFromDate(.qdtpCutoffDate.DateOnScreen))                            ' cutoff date
            sb.Append(Space(2))                                                                            ' from pay period

            s = .UcMFReportCode1.GetValues(True)
            ' Reads exactly ten entries of two characters each. The GetValues result must hold at
            ' least ten.
            For i = 0 To 9
                sb.Append(CoreRoutines.GetFixedLengthString(s(i).ToString, 2, " "c, True))                                                     ' combine groups
            Next

            s = .UcMFWorkLocation1.GetValues(True)
            For i = 0 To 9
                sb.Append(CoreRoutines.GetFixedLengthString(s(i).ToString, 4, " "c, True))                                                     ' group-locations
            Next

            ' Each sort key is a single character, so the sort takes one position.
            sb.Append(.qcmbSort.SelectedValue.ToString)                                                  ' sort
            If .qchkPrintMismatches.Checked Then                                                                 ' print mismatches only
                sb.Append("Y")
            Else
                sb.Append("N")
            End If
        End With

        GetData = sb.ToString

    End Function
End Class
