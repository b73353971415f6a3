' Builds the fixed-width request message for this report from the batch, year, title and option
' fields. Send puts a header in front of the data that GetData returns. The header holds the
' program id, the user district, year and site, 37 spaces and a 30-character application string.
' GetData reads its fields through frmReport.PTA400, not through this instance, so that form
' instance must hold the entered values.
Imports System.Text
Imports System.Convert
Imports QSSSystem.QssNetBase.CoreRoutines
Imports QSSSystem.QssNETShared
Imports QSSSystem.QSSNetBase

Public Class ucPTA400

    ''' <summary>
    ''' Backs qcmbOption. Its columns and rows are cleared before each rebuild, so loading the
    ''' control again does not duplicate them.
    ''' </summary>
    Dim dtOption As New DataTable("dtTransactionType")

    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With dtOption
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim tRow = .NewRow()
            tRow.Item("Key") = "1"
            tRow.Item("Description") = "Report Only"
            .Rows.Add(tRow)

            tRow = .NewRow()
            tRow.Item("Key") = "2"
            tRow.Item("Description") = "Report and Update"
            .Rows.Add(tRow)
        End With

        With qcmbOption
            .DataSource = dtOption
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Key "1", Report Only, is the default choice, and ClearField restores it.
            .SelectedValue = "1"
        End With
    End Sub
    Private Function GetData() As String
        With New StringBuilder(4000)
            ' The widths 4+2+30+1 give a 37-character data block.
            .Append(GetFixedLengthString(frmReport.PTA400.txtBatch.Text, 4, "0", False))     'batch
            .Append(GetFixedLengthString(frmReport.PTA400.qtxtYear.Text, 2, "0", False))     'year
            .Append(GetFixedLengthString(frmReport.PTA400.qtxtBxTitle.Text, 30, " "c, True))     'title
            .Append(GetFixedLengthString(frmReport.PTA400.qcmbOption.SelectedValue.ToString, 1, " "c, False))   'option
            Return .ToString
        End With
    End Function
    Public Shared Sub Send(ByRef msgSend As String)

        Const ProgID As String = "00"                   '2 bytes  (00)
        Dim UserDiNo As String = QSSClass.UserDiNo.PadLeft(3, "0"c)   'DiNo    '3 bytes  eg."001"
        Dim UserYear As String = QSSClass.UserYear.PadLeft(4, "0"c)   'UserYear '4 bytes eg. "0406"
        Dim UserSite As String = QSSClass.UserSite.PadLeft(4, "0"c)   'UserSite '4 bytes
        Dim specialAPP As String = "pta400st.!pjsch.!pact         " '30 bytes
        Dim data As String = frmReport.PTA400.GetData()
        ' The header is 2+3+4+4 = 13 characters, then 37 spaces and 30 characters, so the data
        ' starts at offset 80. This holds only when each user value fits its width, because
        ' PadLeft never truncates.
        msgSend = ProgID & UserDiNo & UserYear & UserSite & Space(37) & specialAPP & data

    End Sub
    Public Sub ClearField()
        ClearControls2(Me.Controls)
        ' The generic clear leaves no valid option selected, so the default is set again here.
        qcmbOption.SelectedValue = "1"
    End Sub

End Class
