' Collects the parameters for the assignments-by-location/rate report and packs them into a
' fixed-layout request string. On load, two hard-coded lists are bound to the run-mode and
' sequence combos, and defaults are taken from the user's year and from the POSCTL and PL0620
' security strings. Send builds a header from user settings and appends the field string GetData
' reads from the frmReport.PL0620 instance. Validating and change handlers put back a default when
' a combo has no value, and the key filter drops typed non-digit characters.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPL0620

    '------------------------------------------------------------------------------
    ' Routine Name:     PL0620
    ' Purpose:          List of Assignments By Location/Rate (BN1044)
    '------------------------------------------------------------------------------
    'Revision History
    '------------------------------------------------------------------------------

    '8.2704 - changed pay date to assignment end date
    '           added SSN masking selection option and
    '           ability to validate payroll number
    '8/31/2007 - changed SSN@Mask to pl0620st.sch


    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private usersecPOSCTL As String
    ''' <summary>
    ''' These back the run-mode and sequence combos. The Key column, not the description, is the
    ''' value GetData sends: "1" or "2" for run mode, "Y" or "N" for sequence.
    ''' </summary>
    Private _dtRunMode As New DataTable
    Private _dtUseSeq As New DataTable

    Private Sub ucPL0620_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()
        qdtpEndDate.ClearDate()
        qtxtFiscalYear.Text = getFullYear(TELTANORClass.UserYear)
    End Sub

    Private Sub LoadHardCodedDropDowns()

        With _dtRunMode
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim newRow As DataRow
            newRow = _dtRunMode.NewRow()
            newRow("Key") = "1"
            newRow("Description") = "Update/Report"
            .Rows.Add(newRow)
            newRow = _dtRunMode.NewRow()
            newRow("Key") = "2"
            newRow("Description") = "Report Only"
            .Rows.Add(newRow)
        End With
        With qcmbRunMode
            .Clear()
            .DataSource = _dtRunMode
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' If the selection fails, the exception is swallowed and the combo keeps whatever
            ' selection binding gave it.
            Try
                .SelectedValue = "2"
            Catch ex As Exception

            End Try
        End With

        With _dtUseSeq
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim newRow As DataRow
            newRow = .NewRow()
            newRow("Key") = "Y"
            newRow("Description") = "Yes"
            .Rows.Add(newRow)
            newRow = .NewRow()
            newRow("Key") = "N"
            newRow("Description") = "No"
            .Rows.Add(newRow)
        End With
        With qcmbSequence
            .Clear()
            .DataSource = _dtUseSeq
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' The sequence default is the fourth character of the POSCTL security string. A
                ' string shorter than four characters throws here and the exception is swallowed.
                .SelectedValue = EntryPoint._SecuritySettings("POSCTL").ToString.Substring(3, 1)
            Catch ex As Exception

            End Try
        End With

        ' The first character of the PL0620 security string chooses the SSN mask item. A blank, or
        ' a character matching no item, falls back to the first entry.
        If EntryPoint._SecuritySettings("PL0620").ToString.Substring(0, 1) <> " " Then
            qcmbBxSsnMask.SelectedItem = EntryPoint._SecuritySettings("PL0620").ToString.Substring(0, 1)
            If qcmbBxSsnMask.SelectedIndex < 0 Then
                qcmbBxSsnMask.SelectedIndex = 0
            End If
        Else
            qcmbBxSsnMask.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The message is "00", then DI padded to 3 digits ("7" gives "007"), then year and site each
    ''' padded to 4, then 37 blanks, the command name and GetData's fields. PadLeft never truncates,
    ''' so longer values pass through at full length.
    ''' </summary>
    Shared Sub Send(ByRef msgSend As String)
        Dim CmdLen As String = "00"
        Dim DI As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim UsrYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim UsrSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim CMD As String = "pl0620st.!pjsch.!pact         " 'was PL0620
        Dim Filler As String = ""
        For i As Integer = 1 To 37
            Filler = Filler & " "
        Next i
        Dim QueryData As String = frmReport.PL0620.GetData
        msgSend = CmdLen & DI & UsrYear & UsrSite & Filler & CMD & QueryData
    End Sub

    ''' <summary>
    ''' The fields are written in this order: title cut or padded to 30, full fiscal year, run-mode
    ''' key, end date as MMDDCCYY, Y/N sequence, two-digit payroll number and SSN mask text. Send
    ''' calls this on frmReport.PL0620, so the unqualified title box belongs to that same instance.
    ''' </summary>
    Private Function GetData() As String
        Dim datastring As New System.Text.StringBuilder(4000)
        With frmReport.PL0620

            datastring.Append(CoreRoutines.GetFixedLengthString(qtxtBxRpTitle.Text, 30, " "c, True))
            datastring.Append(getFullYear(qtxtFiscalYear.Text))
            ' A combo with no value would throw on ToString, which is why the Validating handlers
            ' below restore defaults.
            datastring.Append(.qcmbRunMode.SelectedValue.ToString)
            datastring.Append(getMMDDCCYYStringFromDate(.qdtpEndDate.DateOnScreen))
            datastring.Append(.qcmbSequence.SelectedValue.ToString)
            ' A payroll number of "5" is sent as "05", and an empty box as "00".
            datastring.Append(.qtxtPayrollNumber.Text.PadLeft(2, "0"c))

            datastring.Append(.qcmbBxSsnMask.SelectedItem.ToString())
        End With
        Return datastring.ToString
    End Function

    ''' <summary>
    ''' Restores the same defaults Load sets. Unlike Load, the security lookups here are not wrapped
    ''' in Try.
    ''' </summary>
    Public Sub ClearField()

        qtxtBxRpTitle.Clear()
        qcmbRunMode.SelectedValue = "2"
        qtxtFiscalYear.Text = getFullYear(TELTANORClass.UserYear)
        qdtpEndDate.ClearDate()
        qcmbSequence.SelectedValue = EntryPoint._SecuritySettings("POSCTL").ToString.Substring(3, 1)
        qtxtPayrollNumber.Clear()
        qcmbBxSsnMask.SelectedItem = EntryPoint._SecuritySettings("PL0620").ToString.Substring(0, 1)
        If qcmbBxSsnMask.SelectedIndex < 0 Then
            qcmbBxSsnMask.SelectedIndex = 0
        End If

    End Sub
    Private Sub qtxtHistoryID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress, _
                qtxtPayrollNumber.KeyPress

        ' Backspace and other control characters pass, so editing keys still work. Any other
        ' non-digit is replaced with Chr(0), which discards the keystroke.
        If (e.KeyChar <> ChrW(Keys.Back) AndAlso Not Char.IsControl(e.KeyChar)) Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    Private Sub qcmbSequence_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles qcmbSequence.SelectedValueChanged
        Try
            ' The ToString call exists only to throw when SelectedValue is Nothing, which sends
            ' control to the "N" fallback.
            qcmbSequence.SelectedValue.ToString()
        Catch ex As Exception
            qcmbSequence.SelectedValue = "N"
        End Try
    End Sub

    Private Sub qcmbSequence_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qcmbSequence.Validating
        Try
            qcmbSequence.SelectedValue.ToString()
        Catch ex As Exception
            qcmbSequence.SelectedValue = "N"
        End Try

    End Sub

    Private Sub qcmbRunMode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qcmbRunMode.Validating
        Try
            qcmbRunMode.SelectedValue.ToString()
        Catch ex As Exception
            ' With no value, run mode falls back to "2", Report Only.
            qcmbRunMode.SelectedValue = "2"
        End Try
    End Sub

    Private Sub qcmbBxSsnMask_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles qcmbBxSsnMask.SelectedIndexChanged
        Try
            ' An index of -1 (no item selected) is reset to the first mask entry, so GetData
            ' always has a SelectedItem to read.
            If qcmbBxSsnMask.SelectedIndex < 0 Then qcmbBxSsnMask.SelectedIndex = 0
        Catch ex As Exception
            qcmbBxSsnMask.SelectedIndex = 0
        End Try
    End Sub

    Private Sub qcmbBxSsnMask_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles qcmbBxSsnMask.Validating
        Try
            If qcmbBxSsnMask.SelectedIndex < 0 Then qcmbBxSsnMask.SelectedIndex = 0
        Catch ex As Exception
            qcmbBxSsnMask.SelectedIndex = 0
        End Try
    End Sub

    Private Sub qtxtFiscalYear_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles qtxtFiscalYear.Validating
        ' Len is nonzero for any text, so only a non-empty year is expanded through getFullYear.
        ' An empty box is left as it is.
        If Len(qtxtFiscalYear.Text) Then qtxtFiscalYear.Text = getFullYear(qtxtFiscalYear.Text)
    End Sub

    Private Sub qtxtPayrollNumber_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles qtxtPayrollNumber.Validating
        ' "5" becomes "05", while "123" stays unchanged because PadLeft never shortens text.
        If Len(qtxtPayrollNumber.Text) Then qtxtPayrollNumber.Text = qtxtPayrollNumber.Text.ToString.PadLeft(2, "0"c)
    End Sub
End Class
