Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls

''' <summary>
''' Employee Benefits Statement Report panel (DED700CN), hosted by frmReport: for each employee
''' group (certificated, classified, management, retiree, COBRA) a print flag and the employee
''' types that make up the group, plus blank lines, sort, SSN/EXTREF, two skip options and the
''' output file name.
''' </summary>
Public Class ucDED700

    Friend retrieve As String = ""

    Private Sub ucDED700_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each cmb As TELTANORComboBox In New TELTANORComboBox() {qcmbPrintCert, qcmbPrintClass, qcmbPrintMgt, qcmbPrintRetiree, qcmbPrintCOBRA}
            BindCombo(cmb, "Y", "Yes", "N", "No")
        Next
        BindCombo(qcmbSortOption, "1", "Employee Name", "2", "Work Location")
        BindCombo(qcmbSSNEXTREF, "S", "SSN", "E", "EXTREF")
    End Sub

    ''' <summary>
    ''' Per group (certificated, classified, management, retiree, COBRA): print flag 1 and ten
    ''' employee types of 2; then blank lines 2 (zero-filled), sort 1, SSN/EXTREF 1, skip prime 1,
    ''' skip zero vol-deds 1 (Y/N) and the file name 30. Read from frmReport.DED700.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.DED700
            Dim flags() As TELTANORComboBox = {.qcmbPrintCert, .qcmbPrintClass, .qcmbPrintMgt, .qcmbPrintRetiree, .qcmbPrintCOBRA}
            Dim groups() As ucMFEmpType = {.ucCert, .ucClassified, .ucManagement, .ucRetiree, .ucCobra}
            For g As Integer = 0 To 4
                sb.Append(GetFixedLengthString(flags(g).SelectedValue.ToString, 1, " "c, True))
                Dim types() As String = groups(g).GetValues(True)
                For i As Integer = 0 To 9
                    sb.Append(GetFixedLengthString(If(i < types.Length AndAlso types(i) IsNot Nothing, types(i), ""), 2, " "c, True))
                Next
            Next
            sb.Append(GetFixedLengthString(.qtxtNumBlank.Text.Trim, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbSSNEXTREF.SelectedValue.ToString, 1, " "c, True))
            sb.Append(If(.qchkSkipPrime.Checked, "Y", "N"))
            sb.Append(If(.qchkSkipZeroVD.Checked, "Y", "N"))
            sb.Append(GetFixedLengthString(.qtxtFileName.Text, 30, " "c, True))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "ded700st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.DED700.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
    End Sub

    Private Sub qtxtNumBlank_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtNumBlank.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
