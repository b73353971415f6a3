' Clears this control's report inputs and serializes them into one fixed-width request string.
' GetData reads from the frmReport.PSN030 instance rather than Me, appending year, start date, job
' code, five ucBU values, three Y/N flags and ten 9-character SSN slots in that order. Send is
' Shared; it prepends a header built from the C user values and returns the whole message through
' its ByRef argument. The Load handler clears all fields first.
Imports System.Text
Imports Q = TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls
Imports C = TELTANORSystem.TELTANORNetBase.TELTANORClass
Public Class ucPSN030

    Private Sub ucPSN030_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        Me.ClearFields()
    End Sub

    Public Sub ClearFields()
        'CODE REVIEW: Moving the items within the same group of control into a loop to clear each field.
        Try
            With Me
                ' Only direct children of this control are visited, and the exact-type test skips
                ' subclasses of TELTANORTextBox or MaskedTextBox; any exception raised while
                ' clearing is swallowed.
                For Each ctl As Control In Me.Controls
                    If ctl.GetType Is GetType(TELTANORTextBox) Then
                        CType(ctl, TELTANORTextBox).Text = ""
                    ElseIf ctl.GetType Is GetType(MaskedTextBox) Then
                        CType(ctl, MaskedTextBox).Clear()
                    End If
                Next
                Me.ucBU.ClearField()

                .chkAlphaByLastName.Checked = False
                .chkJobClassHireDate.Checked = False
                .chkParameterForSpreadsheet.Checked = False
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetData() As String

        Dim _sb As Text.StringBuilder
        _sb = New Text.StringBuilder(4000)
        With frmReport.PSN030
            _sb.Append(Q.GetFixedLengthString(CType(.qtxtYear, TELTANORTextBox).Text, 2, "0"c, False))
            _sb.Append(modGlobal.getMMDDYYStringFromDate(CType(.qdateStartDate, TELTANORDateTimePicker2).DateOnScreen))

            _sb.Append(Q.GetFixedLengthString(CType(.txtJobCode, TELTANORTextBox).Text, 6, " "c, True))
            ' Each of the five ucBU values gets its own 2-character slot, and the loop expects
            ' GetValues to return at least five entries.
            Dim vals(4) As String
            vals = .ucBU.GetValues(True)
            For i As Integer = 0 To 4
                _sb.Append(Q.GetFixedLengthString(vals(i).ToString, 2, " "c, True))
            Next

            ' Each checkbox contributes a single Y or N character.
            _sb.Append(IIf(CType(.chkAlphaByLastName, TELTANORCheckBox).Checked = True, "Y", "N"))
            _sb.Append(IIf(CType(.chkJobClassHireDate, TELTANORCheckBox).Checked = True, "Y", "N"))
            _sb.Append(IIf(CType(.chkParameterForSpreadsheet, TELTANORCheckBox).Checked = True, "Y", "N"))


            _sb.Append(Q.GetFixedLengthString(.qtxtSSN1.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN2.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN3.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN4.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN5.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN6.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN7.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN8.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN9.Text, 9, " "c, True))
            _sb.Append(Q.GetFixedLengthString(.qtxtSSN10.Text, 9, " "c, True))

        End With
        Return _sb.ToString

    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim mnem As String = "00"
        ' PadLeft only widens, so a DiNo of "7" becomes "007" while longer values pass through
        ' unchanged.
        Dim di As String = C.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = C.UserYear.PadLeft(4, "0"c)
        Dim site As String = C.UserSite.PadLeft(4, "0"c)
        Dim [type] As String = "psn030st.!pjsch.!pact         "
        Dim data As String = frmReport.PSN030.GetData
        ' Concatenation order fixes each part's position: 2-character mnem, 3 di, 4 year, 4 site,
        ' 37 spaces, then the type literal and the GetData payload. These positions hold only when
        ' the padded values are no longer than their widths.
        msgSend = mnem & di & year & site & Space(37) & [type] & data
    End Sub
End Class
