Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Load Employee Deductions for Payment panel (VLD010), hosted by frmReport. Same layout as
''' VLD011, read from the payroll history file, with a third load option for statutory deductions.
''' </summary>
Public Class ucVLD010

    Friend retrieve As String = ""

    Private Sub ucVLD010_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For QDBI the history file name holds at most eight characters, as on VLD011.
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            qtxtPYHistFile.MaxLength = 8
        End If
        For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In New TELTANORSystem.GUI.Controls.TELTANORComboBox() {qcmbLoadEmployeeVD, qcmbLoadEmployerVD, qcbmLoadStatDed}
            cmb.Clear()
            cmb.AddItem("Yes", "Y")
            cmb.AddItem("No", "N")
            cmb.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' VLD011's layout: history file 6 (blank for QDBI), employee, employer and statutory load
    ''' flags 1 each, processing month and year 2 each, one blank, eleven cycle/month/year entries
    ''' (B, 0-9) of 2 each (blank when empty), title 30 at offset 80, deduction cycle from/to 2
    ''' each; for QDBI 86 blanks and the 8-character history file follow.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.VLD010
            If _MySocketProxy.ServerDataType = "QDBI" Then
                sb.Append(Space(6))
            Else
                sb.Append(GetFixedLengthString(.qtxtPYHistFile.Text, 6, " "c, True))
            End If
            sb.Append(GetFixedLengthString(.qcmbLoadEmployeeVD.ListItemTag(.qcmbLoadEmployeeVD.SelectedIndex).ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbLoadEmployerVD.ListItemTag(.qcmbLoadEmployerVD.SelectedIndex).ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtProcMonth.Text, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtProcYear.Text, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcbmLoadStatDed.ListItemTag(.qcbmLoadStatDed.SelectedIndex).ToString, 1, " "c, True))
            sb.Append(Space(1))
            For Each slot As String In New String() {"B", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
                For Each part As String In New String() {"qtxtCycle", "qtxtMo", "qtxtYear"}
                    Dim text As String = .Controls(part & slot).Text
                    sb.Append(If(Trim(text) = "", Space(2), GetFixedLengthString(text, 2, "0"c, False)))
                Next
            Next
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtDedProcFrom.Text, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtDedProcTo.Text, 2, "0"c, False))
            If _MySocketProxy.ServerDataType = "QDBI" Then
                sb.Append(Space(86))
                sb.Append(GetFixedLengthString(.qtxtPYHistFile.Text, 8, " "c, True))
            End If
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "vld010st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.VLD010.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
    End Sub

    ''' <summary>
    ''' Digits and Backspace only in the period, cycle and deduction-range boxes.
    ''' </summary>
    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtProcMonth.KeyPress, qtxtProcYear.KeyPress, qtxtDedProcFrom.KeyPress, qtxtDedProcTo.KeyPress,
        qtxtCycleB.KeyPress, qtxtMoB.KeyPress, qtxtYearB.KeyPress, qtxtCycle0.KeyPress, qtxtMo0.KeyPress, qtxtYear0.KeyPress,
        qtxtCycle1.KeyPress, qtxtMo1.KeyPress, qtxtYear1.KeyPress, qtxtCycle2.KeyPress, qtxtMo2.KeyPress, qtxtYear2.KeyPress,
        qtxtCycle3.KeyPress, qtxtMo3.KeyPress, qtxtYear3.KeyPress, qtxtCycle4.KeyPress, qtxtMo4.KeyPress, qtxtYear4.KeyPress,
        qtxtCycle5.KeyPress, qtxtMo5.KeyPress, qtxtYear5.KeyPress, qtxtCycle6.KeyPress, qtxtMo6.KeyPress, qtxtYear6.KeyPress,
        qtxtCycle7.KeyPress, qtxtMo7.KeyPress, qtxtYear7.KeyPress, qtxtCycle8.KeyPress, qtxtMo8.KeyPress, qtxtYear8.KeyPress,
        qtxtCycle9.KeyPress, qtxtMo9.KeyPress, qtxtYear9.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
