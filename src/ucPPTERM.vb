' Collects the inputs for a termination report request and packs them into one fixed-width message
' string. On load it fills a termination-code list filtered to the user's district and a Yes/No
' update choice. It also defaults the activity date to six months back and the termination date to
' now. Send builds a header and appends GetData's fields, which are read through frmReport.PPTERM
' rather than the calling instance. ClearField restores the same defaults, and the lists must be
' loaded before GetData runs.
Option Explicit On

Imports System.Text
Imports System.IO.StringWriter
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.HR

Public Class ucPPTERM
    Private dtTermCode As New DataTable("dtTermCode")
    Private dtUpdate As New DataTable("dtUpdate")

    Private Sub UcPPTERM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadDropDowns()
        DtpActivityDate.Value = Now.AddMonths(-6)
        DtpTermDate.Value = Now
        Exit Sub
    End Sub

    Private Sub LoadDropDowns()
        'Termination codes
        Dim dt As DataTable = dtTermCode
        Dim dr As DataRow

        dt.Columns.Clear()
        dt.Rows.Clear()
        dt.Columns.Add("Key", Type.GetType("System.String"))
        dt.Columns.Add("Description", Type.GetType("System.String"))

        dr = dt.NewRow

        ' The blank first row lets the list start with no code chosen; SelectedValue "" later
        ' selects it.
        dr("Key") = ""
        dr("Description") = ""

        dt.Rows.Add(dr)

        For Each pair As KeyValuePair(Of String, Global.TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _TerminationCodesDictionary
            Dim m As M_TERM_CODE = DirectCast(pair.Value, M_TERM_CODE)

            ' Both sides are left-padded with zeros to two characters, so a district of "5"
            ' matches "05". Longer values are compared as they are.
            If m.Dist.PadLeft(2, "0"c) = UserDiNo.PadLeft(2, "0"c) Then
                dr = dt.NewRow

                ' The key is space-padded to two characters to fit the two-character code field
                ' written by GetData.
                dr("Key") = m.Code.PadRight(2, " "c)
                dr("Description") = m.Code.PadRight(2, " "c) + " - " + m.Name

                dt.Rows.Add(dr)
            End If
        Next

        ' Only the local reference is cleared; the dtTermCode field stays bound to the combo box.
        dt = Nothing

        With CboTermCode
            .DataSource = dtTermCode
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        'Update Employee Records Yes/No
        dt = dtUpdate

        dt.Columns.Clear()
        dt.Rows.Clear()
        dt.Columns.Add("Key", Type.GetType("System.String"))
        dt.Columns.Add("Description", Type.GetType("System.String"))

        dr = dt.NewRow

        dr("Key") = "Y"
        dr("Description") = "Yes"

        dt.Rows.Add(dr)

        dr = dt.NewRow

        dr("Key") = "N"
        dr("Description") = "No"

        dt.Rows.Add(dr)

        With CboUpdate
            .DataSource = dtUpdate
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "N"
        End With

    End Sub
    ''' <summary>
    ''' Fields in order are title 30, district 3, activity date 8, termination date 8, code 2 and
    ''' update flag 1, then the employee-type values.
    ''' </summary>
    Private Function GetData() As String

        Dim sb As New StringBuilder(4000)

        With frmReport.PPTERM

            sb.Append(CoreRoutines.GetFixedLengthString(.TxtReportTitle.Text, 30, " "c, True))
            sb.Append(CoreRoutines.GetFixedLengthString(UserDiNo, 3, "0"c, False))
            sb.Append(CoreRoutines.GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpActivityDate.DateOnScreen), 8, " "c, True))
            sb.Append(CoreRoutines.GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpTermDate.DateOnScreen), 8, " "c, True))

            sb.Append(CoreRoutines.GetFixedLengthString(.CboTermCode.SelectedValue.ToString, 2, " "c, True))
            sb.Append(CoreRoutines.GetFixedLengthString(.CboUpdate.SelectedValue.ToString, 1, " "c, True))
            sb.Append(.UcMFEmpType1.GetValuesAsString)

        End With 'frmRep

        Return sb.ToString()
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        'Message coding information
        Dim typeCode As String = "00"
        Dim dist As String = UserDiNo.PadLeft(3, "0"c)
        Dim year As String = UserYear.PadLeft(4, "0"c)
        Dim site As String = UserSite.PadLeft(4, "0"c)

        Dim program As String = "pptermst.!pjsch.!pact         "
        Dim data As String = frmReport.PPTERM.GetData()

        ' Each user value is zero-padded on the left, so district "5" becomes "005". Space(4 + 33)
        ' inserts 37 blanks between the site and the program field.
        msgSend = typeCode + dist + year + site + Space(4 + 33) + program + data

    End Sub

    Public Sub ClearField()

        ' Any exception is swallowed, so a failure leaves the fields after it unreset.
        Try
            TxtReportTitle.Text = ""
            DtpActivityDate.Value = Now.AddMonths(-6)
            DtpTermDate.Value = Now
            CboUpdate.SelectedValue = "N"
            CboTermCode.SelectedValue = ""

            UcMFEmpType1.ClearField()

        Catch ex As Exception

        End Try

    End Sub
End Class
