' Uses the same request flow as ucPAF500, with a single input: a run type from 1 to 4. The run
' type picks all or only reportable Emp-Status, over the full fiscal year or over plus or minus
' one month. Send builds the zero-padded header and takes its payload from frmReport.PAF510, so
' that instance must be loaded first.
Imports System
Imports System.Data
Imports System.Text

Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.DropDowns
Imports TELTANORSystem.TELTANORErrorTracking
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Class ucPAF510
    ''' <summary>
    ''' Four-row Key/Description table bound to qcmbRunType; Key is the value that is sent.
    ''' </summary>
    Private _dtType As New DataTable("_dtType")

    Private Sub ucPAF500_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binds the table before ClearField so that SelectedValue "1" can match a bound row.
        LoadHardCodedDropDowns()
        ClearField()
    End Sub

    Private Function LoadHardCodedDropDowns() As String
        With _dtType
            ' Only rows are cleared and the columns are added again here, so this relies on
            ' running once per instance.
            .Clear()
            .Columns.Add("Key", type.GetType("System.String"))
            .Columns.Add("Description", type.GetType("System.String"))

            Dim dr As DataRow

            dr = .NewRow
            dr.Item("Key") = "1"
            dr.Item("Description") = "1 - All Emp-Status for full fiscal year"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Key") = "2"
            dr.Item("Description") = "2 - All Emp-Status for +/- one month"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Key") = "3"
            dr.Item("Description") = "3 - Only reportable Emp-Status for full fiscal year"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Key") = "4"
            dr.Item("Description") = "4 -  Only reportable Emp-Status for +/- one month"
            .Rows.Add(dr)

            With qcmbRunType
                .DataSource = _dtType
                .ValueMember = "Key"
                .DisplayMember = "Description"
                .SelectedValue = "1"
            End With
        End With
        ' Always returns an empty string, which the Load handler ignores.
        Return ""
    End Function
    ''' <summary>
    ''' With UserYear "24", the year field becomes "0024". The 37 spaces and the program name follow
    ''' the district, year and site fields, and the payload comes last.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Const routingid As String = "00"

        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim progname As String = "paf510st.!pjsch.!pact         "
        Dim blanks As String = ""
        For i As Integer = 1 To 37
            blanks &= " "
        Next
        Dim allData As String = frmReport.PAF510.GetData
        msgSend = routingid & diNo & year & site & blanks & progname & allData
    End Sub
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(4000)
        With frmReport.PAF510
            ' The whole payload is the selected key, for example "3" for reportable Emp-Status
            ' over the full fiscal year. SelectedValue must not be Nothing here, or ToString
            ' fails.
            sb.Append(.qcmbRunType.SelectedValue.ToString)
        End With
        Return sb.ToString
    End Function
    Public Sub ClearField()
        ' Resets only the run type, because this control has no date inputs.
        qcmbRunType.SelectedValue = "1"
    End Sub
End Class
