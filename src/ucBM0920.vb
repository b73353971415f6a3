Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Plan/Level Roll-Over request panel (BM0920), hosted by frmReport. Laid out like BM0800/BM0850:
''' run and update modes, an effective date, a plan pair to copy, five plan/level/vendor rows and
''' the employee and employer amounts with their amount types.
''' </summary>
Public Class ucBM0920

    Friend retrieve As String = ""

    Private Sub ucBM0920_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qdateStart.ClearDate()
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With qcmbBxRunMode
            .Clear()
            .AddItem("Update, Save Changes and Produce a Change Report", "1")
            .AddItem("Report Only", "2")
            .SelectedIndex = 1
        End With
        With qcmbUpdateMode
            .Clear()
            .AddItem("Roll-Over", "1")
            .AddItem("Inactivate Only", "2")
            .SelectedIndex = 0
        End With
        ' The blank first entry carries a space tag; CheckBm0920 rejects an amount left with it.
        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbEmployeeAmt, qcmbEmployerAmt}
            cmb.Clear()
            cmb.AddItem("", " ")
            cmb.AddItem("Dollar Amount", "A")
            cmb.AddItem("Percent", "P")
            cmb.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' Fixed-width request data read from frmReport.BM0920: title 30, run mode 1, update mode 1,
    ''' effective date MMDDCCYY 8, plan from/to 4+4, five plan/level/vendor rows of 4+4+6, then each
    ''' amount as 9 characters (000000.00) followed by its 1-character type.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.BM0920
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbBxRunMode.ListItemTag(.qcmbBxRunMode.SelectedIndex).ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbUpdateMode.ListItemTag(.qcmbUpdateMode.SelectedIndex).ToString, 1, " "c, True))
            If isZeroDate(.qdateStart.DateOnScreen) Then
                sb.Append(Space(8))
            Else
                sb.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateStart.DateOnScreen), 8, " "c, True))
            End If
            sb.Append(GetFixedLengthString(.qtxtPlanFrom.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPlanTo.Text, 4, " "c, True))
            For i As Integer = 1 To 5
                sb.Append(GetFixedLengthString(.Controls("qtxtPlan" & i.ToString).Text, 4, " "c, True))
                sb.Append(GetFixedLengthString(.Controls("qtxtLevel" & i.ToString).Text, 4, " "c, True))
                sb.Append(GetFixedLengthString(.Controls("qtxtVendor" & i.ToString).Text, 6, " "c, True))
            Next
            sb.Append(GetAmount(.qtxtEmployeeAmt.Text))
            sb.Append(GetFixedLengthString(.qcmbEmployeeAmt.ListItemTag(.qcmbEmployeeAmt.SelectedIndex).ToString, 1, " "c, True))
            sb.Append(GetAmount(.qtxtEmployerAmt.Text))
            sb.Append(GetFixedLengthString(.qcmbEmployerAmt.ListItemTag(.qcmbEmployerAmt.SelectedIndex).ToString, 1, " "c, True))
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' A blank amount goes out as 9 blanks so the back end can tell "not entered" from zero.
    ''' </summary>
    Private Shared Function GetAmount(text As String) As String
        If Trim(text) = "" Then Return Space(9)
        Return Format(Val(text), "000000.00")
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' 30 characters with the trailing blanks; the data starts at offset 80.
        Dim strReportName As String = "bm0920st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.BM0920.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qcmbBxRunMode.SelectedIndex = 1
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtEmployeeAmt.KeyPress, qtxtEmployerAmt.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
