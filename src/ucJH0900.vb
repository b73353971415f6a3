' Collects report parameters in a user control and turns them into one fixed-width request string.
' These are a title, a two-digit fiscal year, a load type, a print-detail flag, an SSN mask
' choice, 20 SSN boxes and pay and control group values. On load, the "JH0900ST" security setting
' decides the load type: a first character of "N" locks the choice, and the second character
' preselects it. Send builds the request header and appends GetData, which reads the instance held
' in frmReport.JH0900, not the caller's instance. The input handlers keep each field in the form
' GetData expects.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls
Imports TELTANORNetDatabases

Public Class ucJH0900

    Friend retrieve As String = ""
    Private holdLDistrictName As String
    Private holdDistIndex As Integer
    Private Shared _SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    Friend usersecJH0900 As String
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtType As DataTable = _dsDropDownLists.Tables.Add("Type")

    Private Sub ucJH0200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Substring needs at least one character here; LoadHardCodedDropDowns reads the second
        ' character inside a Try.
        usersecJH0900 = EntryPoint._SecuritySettings.Item("JH0900ST").ToString
        qcmbBxSsnMask.SelectedIndex = 0
        If usersecJH0900.Substring(0, 1) = "N" Then
            qcmbLoadType.Enabled = False
        End If
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With _dtType
            .Clear()
            ' Columns are added on each call, and Clear above removes rows only.
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim RowNew As DataRow
            RowNew = .NewRow()
            RowNew.Item("Key") = "F"
            RowNew.Item("Description") = "Full Data Load"
            .Rows.Add(RowNew)
            RowNew = .NewRow()
            RowNew.Item("Key") = "R"
            RowNew.Item("Description") = "Recreate"
            .Rows.Add(RowNew)
            RowNew = .NewRow()
            RowNew.Item("Key") = "M"
            RowNew.Item("Description") = "Merge"
            .Rows.Add(RowNew)
        End With
        With qcmbLoadType
            .Clear()
            .DataSource = _dtType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' If the second security character is missing or matches no key, the exception is
            ' swallowed and the first row, "F", stays selected.
            Try
                .SelectedIndex = 0
                .SelectedValue = usersecJH0900.Substring(1, 1)
            Catch ex As Exception
            End Try
        End With
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim TranCode As String = "00"
        Dim Agency As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo).PadLeft(3, "0"c)
        Dim FiscalYr As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear).PadLeft(4, "0"c)
        Dim WrkStId As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite).PadLeft(4, "0"c)
        Dim Process As String = "jh0900st.!pjsch.!pact         "
        Dim ScrId As String = ""
        Dim cnt As Integer

        ' Fills ScrId with 37 spaces.
        For cnt = 1 To 37
            ScrId += " "
        Next
        Dim data2Server As String = frmReport.JH0900.GetData
        ' With agency 7 and site 12, the header holds "00", "007", the padded year, "0012", 37
        ' spaces and the 30-character process name. PadLeft never shortens longer values.
        msgSend = TranCode + Agency + FiscalYr + WrkStId + ScrId + Process + data2Server
    End Sub

    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(4000)
        With frmReport.JH0900
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtFiscalYear.Text.ToString, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcmbLoadType.SelectedValue.ToString, 1, " "c, True))
            ' Widths appended in order are 30, 2, 1, 360 blanks, 1, 1, then 20×9, 10×1 and 10×4.
            sb.Append(Space(360))
            sb.Append(IIf(.qchkPrintDetail.Checked, "Y", "N").ToString)
            sb.Append(GetFixedLengthString(.qcmbBxSsnMask.SelectedItem.ToString, 1, " "c, True))
            For i = 1 To 20
                Dim sid As String = "qtxtSSN" & i.ToString
                ' Depends on controls named qtxtSSN1 to qtxtSSN20 sitting directly in Controls. A
                ' missing one yields Nothing, and ssn.Text then throws.
                Dim ssn As MaskedTextBox = .Controls(sid)
                sb.Append(GetFixedLengthString(ssn.Text, 9, " "c, True))
            Next
            Dim values(10) As String
            ' The returned array replaces the 11-slot one. Only indexes 0 to 9 are read, and each
            ' must be non-Nothing for ToString.
            values = .UcMFPayGroup1.GetValues(True)
            For iZ = 0 To 9
                sb.Append(GetFixedLengthString(values(iZ).ToString, 1, " "c, True))
            Next
            values = .UcMFControlGroup1.GetValues(True)
            For iZ = 0 To 9
                sb.Append(GetFixedLengthString(values(iZ).ToString, 4, " "c, True))
            Next
        End With
        Return sb.ToString
    End Function

    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        qtxtFiscalYear.Clear()
        qcmbLoadType.SelectedValue = "F"
        qchkPrintDetail.Checked = False
        qcmbBxSsnMask.SelectedIndex = 0
        For i = 1 To 20
            Dim sid As String = "qtxtSSN" & i.ToString
            ' DirectCast throws if a matching control is not a MaskedTextBox.
            DirectCast(Me.Controls(sid), MaskedTextBox).Clear()
        Next
        UcMFPayGroup1.ClearField()
        UcMFControlGroup1.ClearField()
    End Sub

    Private Sub qtxtFiscalYear_LostFocus(sender As Object, e As EventArgs) Handles qtxtFiscalYear.LostFocus
        If qtxtFiscalYear.Text.Trim <> "" Then
            ' Turns "7" into "07" so the two-character year field is zero-filled.
            qtxtFiscalYear.Text = qtxtFiscalYear.Text.PadLeft(2, "0"c)
        End If
    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress
        ' Rejects every key outside '0' to '9'. The next check lets backspace (code 8) through so
        ' the user can still delete.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub qcmbBxSsnMask_LostFocus(sender As Object, e As EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Matches the typed text, uppercased, against the list items. No match leaves SelectedItem
        ' Nothing, and the first item is then chosen, so GetData always finds a SelectedItem.
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedItem Is Nothing Then
            qcmbBxSsnMask.SelectedIndex = 0
        End If
    End Sub

    Private Sub qcmbLoadType_SelectedValueChanged(sender As Object, e As EventArgs) Handles qcmbLoadType.SelectedValueChanged
        Try
            ' Reads SelectedValue only to detect Nothing. The throw it causes resets the selection
            ' to "F".
            qcmbLoadType.SelectedValue.ToString()
        Catch ex As Exception
            qcmbLoadType.SelectedValue = "F"
        End Try
    End Sub
End Class
