Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Government Compensation in California CSV panel (PAYGCC), hosted by frmReport. Same fields as
''' PAYGCCSC for the logon district, plus the include-EXTREF-district option.
''' </summary>
Public Class ucPAYGCC

    Friend retrieve As String = ""

    ''' <summary>
    ''' Each benefit-class panel shows a two-line caption. The share and contribution panels blank
    ''' their first line so that their one-line caption sits on the second line.
    ''' </summary>
    Private Sub ucPAYGCC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        benclassCost.lblFirstLine.Text = "Benefit class for employer's cost for all medical, dental and vision benefits,"
        benclassCost.lblSecondLine.Text = "including employer share and contributions paid on behalf of the employee"
        benclassShare.lblFirstLine.Text = ""
        benclassShare.lblSecondLine.Text = "Benefit class for employer's share of pension payments"
        benclassContribution.lblFirstLine.Text = ""
        benclassContribution.lblSecondLine.Text = "Benefit class for employee's pension contribution paid by the employer"
        benclassInsurance.lblFirstLine.Text = "Benefit class for cost to the employer for long term disability, "
        benclassInsurance.lblSecondLine.Text = "life, Medicare and Social Security insurance"

        ' The three dates start cleared, so no date is sent unless the user enters one.
        qdateControlDate.ClearDate()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        ' SSN mask keys 0-9, L and R, as on PAYGCCSC; "0" is the default.
        BindCombo(qcmbBxSsnMask, "0", "0", "1", "1", "2", "2", "3", "3", "4", "4", "5", "5", "6", "6", "7", "7", "8", "8", "9", "9", "L", "L", "R", "R")
    End Sub

    ''' <summary>
    ''' PAYGCCSC's 87-character layout ("C", district 2, date from/to and fiscal year, control date,
    ''' file version 1, SSN mask 1, four benefit-class sets of 6 x 2) for the logon district, then
    ''' the include-EXTREF-district flag Y/N. Read from frmReport.PAYGCC.
    ''' </summary>
    Private Function GetData() As String
        ' The 4000 capacity is well above the record's length, so the builder never has to grow.
        Dim sb As New StringBuilder(4000)
        ' Send calls GetData on this same hosted instance, so the values read here are the ones on
        ' screen.
        With frmReport.PAYGCC
            sb.Append("C")
            ' The logon district fills 2 characters here, while the header in Send pads it with
            ' zeros to 3.
            sb.Append(GetFixedLengthString(TELTANORClass.UserDiNo, 2, " "c, False))
            ' Each date gets a 10-character slot.
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen), 10, " "c, True))
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen), 10, " "c, True))
            ' getFullYear is applied again here, so the value is normalized even if focus never
            ' left the box and LostFocus never ran.
            sb.Append(GetFixedLengthString(getFullYear(.qtxtFiscalYear.Text), 4, " "c, False))
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateControlDate.DateOnScreen), 10, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtFileVersion.Text.ToUpper, 1, " "c, False))
            ' The key is taken from SelectedValue, the first item of each pair given to BindCombo.
            sb.Append(GetFixedLengthString(.qcmbBxSsnMask.SelectedValue.ToString, 1, " "c, True))
            ' The array order fixes where each set sits in the record: cost, share, contribution,
            ' then insurance. Each set adds 6 two-character values, which is 48 characters for all
            ' four sets.
            For Each benClass As ucMFBenClass In New ucMFBenClass() {.benclassCost, .benclassShare, .benclassContribution, .benclassInsurance}
                ' Only the first six values returned are used.
                Dim values() As String = benClass.GetValues(True)
                For i As Integer = 0 To 5
                    sb.Append(GetFixedLengthString(values(i).ToString, 2, " "c, True))
                Next
            Next
            sb.Append(If(.qchkIncludeExtRefDist.Checked, "Y", "N"))
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The message is "00", the district padded to 3 with zeros, the year padded to 4, the site
    ''' padded to 4, 37 blanks, the 30-character report key, and then the panel data. For example,
    ''' district "5" becomes "005".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The trailing blanks bring the key to 30 characters, so the data starts at the same
        ' offset.
        Dim strReportName As String = "paygccst.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PAYGCC.GetData
    End Sub

    ''' <summary>
    ''' The SSN mask selection is not reset here.
    ''' </summary>
    Public Sub ClearField()
        qdateControlDate.ClearDate()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qtxtFiscalYear.Clear()
        qtxtFileVersion.Clear()
        qchkIncludeExtRefDist.Checked = False
        benclassContribution.ClearField()
        benclassCost.ClearField()
        benclassInsurance.ClearField()
        benclassShare.ClearField()
    End Sub

    ''' <summary>
    ''' A blank year is left as is. Any other text is expanded by getFullYear.
    ''' </summary>
    Private Sub qtxtFiscalYear_LostFocus(sender As Object, e As EventArgs) Handles qtxtFiscalYear.LostFocus
        If qtxtFiscalYear.Text.Trim <> "" Then
            qtxtFiscalYear.Text = getFullYear(qtxtFiscalYear.Text)
        End If
    End Sub

    ''' <summary>
    ''' Only digits and backspace get through. Setting Handled to True swallows the key.
    ''' </summary>
    Private Sub qtxtFiscalYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The letter is uppercased later, in GetData.
    ''' </summary>
    Private Sub qtxtFileVersion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtFileVersion.KeyPress
        If Not Char.IsLetterOrDigit(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

End Class
