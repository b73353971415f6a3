' Collects the parameters for a payroll report screen and turns them into a fixed-width request
' message. On load it fills the pay period list and resets the inputs. GetData reads the year, pay
' period, five pay codes, a Y/N flag and an SSN mask into one string. The shared Send puts a
' header of mode, district, year, site, padding and program name in front of that string. Send
' reads the control through frmReport.PY1011, so that instance must be the one the user filled in.
Option Explicit On
Option Strict On

Imports System.Text
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPY1011
    Dim _dtDistrict As New DataTable
    Dim holdLDistrictName As String
    Private Sub ucPY1011_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped, so a failed icon lookup does not stop the dropdown from loading or
        ' the fields from being reset.
        On Error Resume Next
        btnPayCode.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        LoadPayPeriodDropdown()
        ClearFields()
    End Sub
    Private Sub LoadPayPeriodDropdown()
        Try
            Dim dtIDType As New DataTable("IDTypeCombo")
            Dim drt As DataRow
            Try
                With dtIDType
                    .Clear()
                    .Columns.Add("Code", Type.GetType("System.String"))
                    .Columns.Add("Display", Type.GetType("System.String"))
                    'BLANK OPTION
                    drt = .NewRow
                    drt("Code") = String.Empty
                    drt("Display") = "Select One ..."
                    .Rows.Add(drt)
                    ' Rows 01 to 52 follow the blank row, and Code and Display hold the same
                    ' two-digit text; for example, 7 becomes "07".
                    For Counter As Integer = 1 To 52
                        drt = .NewRow
                        drt("Code") = Format((Counter), "00")
                        drt("Display") = Format((Counter), "00")
                        .Rows.Add(drt)
                    Next
                End With
            Catch ex As Exception
            End Try
            With Me.cmbPayPeriod
                .DataSource = dtIDType
                .DisplayMember = "Display"
                .ValueMember = "Code"
                ' Selecting the empty code shows the blank "Select One ..." row.
                .SelectedValue = ""
            End With
        Catch ex As Exception
        End Try
    End Sub
    Private Function GetData() As String
        Dim sData As New StringBuilder(4000)
        With frmReport.PY1011
            sData.Append(CoreRoutines.GetFixedLengthString(.qtxtYear.Text.ToString, 2, "0"c, False))
            ' An unselected period gives "", which is padded to "00".
            sData.Append(.cmbPayPeriod.SelectedValue.ToString.PadLeft(2, "0"c))
            Dim hld As Integer
            ' The outer loop sets the output order to qtxtPayCode1 through qtxtPayCode5, whatever
            ' the order of Me.Controls. Each code is padded to two characters, so "3" becomes "3
            ' ", but longer text is not cut.
            For hld = 1 To 5
                For Each ctl As Control In Me.Controls
                    ' This is an exact type match, so subclasses of TELTANORTextBox are skipped.
                    If ctl.GetType Is GetType(TELTANORTextBox) Then
                        Dim txtbx As TELTANORTextBox = CType(ctl, TELTANORTextBox)
                        Try
                            If txtbx.Name = "qtxtPayCode" & hld Then
                                sData.Append(Trim(txtbx.Text).PadRight(2, Chr(32)))
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
            Next
            sData.Append(IIf(.chkModifyCreatePaylines.Checked = True, "Y", "N"))
            ' The mask takes one character, and an empty selection becomes a single space.
            sData.Append(.cmbSSNMask.Text.PadRight(1, Chr(32)))
        End With
        Return sData.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim Mode As String = "00"
        Dim DistrictNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim YearNo As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim SiteNo As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim ProgramName As String = "py1011st.!pjsch.!pact         "
        Dim sData As String = frmReport.PY1011.GetData

        ' The district (3), year (4) and site (4) are zero-padded, then 37 spaces and the program
        ' name follow, so sData starts at a fixed offset when the padded values fit those widths.
        msgSend = Mode & DistrictNo & YearNo & SiteNo & Space(37) & ProgramName & sData
    End Sub
    Public Sub ClearFields()
        Try
            Me.cmbPayPeriod.SelectedValue = CStr(String.Empty)
            Me.cmbSSNMask.SelectedIndex = 6


            For Each ctl As Control In Me.Controls
                If ctl.GetType Is GetType(TELTANORTextBox) Then
                    Dim txtbx As TELTANORTextBox = CType(ctl, TELTANORTextBox)
                    txtbx.Text = ""
                End If
            Next
            Me.chkModifyCreatePaylines.Checked = False
            ' This runs after the text box loop, which would otherwise blank it, so pay code 1
            ' starts as "03".
            Me.qtxtPayCode1.Text = CStr("03")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnPayCode_Click(sender As System.Object, e As System.EventArgs) Handles btnPayCode.Click
        ' The selector gets the first six characters of frmReport.selTree and the "pay code"
        ' label, and it is also given frmReport.
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub
End Class
