' Builds the request string for a report run from a control that holds a report title and, for the
' "smf300" selection only, a run mode. On load it fills a three-row run-mode table, binds it to
' the combo, and shows the combo only for that selection. The shared Send method builds a padded
' header from user values and the selected tree, then appends what GetData reads from the
' frmReport.SMF100 instance.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ConstantsAndStructures.TELTANORNetStructures
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.DataAccess
Imports System.Text
Imports System.ComponentModel
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass.Reports
Imports TELTANORSystem.QSSDBEnumerations

Public Class ucSMF100
#Region "Module Specific Variables"
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    ''' <summary>
    ''' Key/Description table behind qcmbRunMode; its keys "1" to "3" are the values GetData sends.
    ''' </summary>
    Private _dtRunMode As New DataTable
#End Region

    Private Sub ucPL0620_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        ' Run mode applies only to "smf300". For any other selection the combo and its label are
        ' hidden and disabled, which matches GetData appending the mode only in that case.
        If frmReport.selTree = "smf300" Then
            qcmbRunMode.Enabled = True
            qcmbRunMode.Visible = True
            qlblRunMode.Visible = True
        Else
            qcmbRunMode.Enabled = False
            qcmbRunMode.Visible = False
            qlblRunMode.Visible = False
        End If
    End Sub
    Private Sub LoadHardCodedDropDowns()
        With _dtRunMode
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dr As DataRow

            dr = .NewRow
            dr("Key") = "1"
            dr("Description") = "Report Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "2"
            dr("Description") = "Update/Report"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "3"
            dr("Description") = "History"
            .Rows.Add(dr)
        End With

        With qcmbRunMode
            .Clear()
            .DataSource = _dtRunMode
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                ' Defaults to "Report Only". Any exception from setting the value is swallowed so
                ' that loading continues.
                .SelectedValue = "1"
            Catch ex As Exception
            End Try

        End With
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        Dim prefix As String = "00"
        ' PadLeft only widens and never truncates, so longer values pass through unchanged. For
        ' example, diNo "7" becomes "007" and year "24" becomes "0024".
        Dim diNo As String = UserDiNo.PadLeft(3, "0"c)
        Dim yr As String = UserYear.PadLeft(4, "0"c)
        Dim site As String = UserSite.PadLeft(4, "0"c)
        Dim action As String = frmReport.selTree + "st.!pjsch.!pact         "
        Dim skip As String = ""
        Dim i As Integer = 1

        ' Adds 37 spaces, so with in-width values the header before the action text is 2+3+4+4+37
        ' = 50 characters.
        While i <= 37
            skip += " "
            i = i + 1
        End While

        Dim data As String = frmReport.SMF100.GetData
        msgSend = prefix + diNo + yr + site + skip + action + data
    End Sub
    Private Function GetData() As String
        Dim msgData As New StringBuilder(4000)
        With frmReport.SMF100
            msgData.Append(GetFixedLengthString(qtxtBxRpTitle.Text, 30, " "c, True))
            If frmReport.selTree = "smf300" Then
                ' Appends the one-character key, such as "2" for Update/Report, right after the
                ' title field.
                msgData.Append(.qcmbRunMode.SelectedValue.ToString)
            End If
        End With
        Return msgData.ToString
    End Function
    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        qcmbRunMode.SelectedValue = "1"
    End Sub

    Private Sub qcmbRunMode_Validating(sender As Object, e As CancelEventArgs) Handles qcmbRunMode.Validating
        Try
            ' ToString throws when SelectedValue is Nothing, and the catch then restores the
            ' "Report Only" key.
            qcmbRunMode.SelectedValue.ToString()
        Catch ex As Exception
            qcmbRunMode.SelectedValue = "1"
        End Try
    End Sub
End Class
