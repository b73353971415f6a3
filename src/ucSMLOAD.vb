' A settings screen whose two Yes/No drop-downs are filled when it loads, and whose field values
' are turned into a fixed-layout request string. Send is Shared and reaches the screen through
' frmReport.SMLOAD. It calls GetData on that instance, and GetData reads both the text boxes and
' the drop-down selections from it. The drop-downs must be loaded before GetData runs, because it
' calls ToString on their SelectedValue.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.QSSNETBase.CoreRoutines

Public Class ucSMLOAD
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private dtBlankEmp As New DataTable("dtBlankEmp")
    Private dtDeleteExisting As New DataTable("dtBlankEmp")

    Private Sub ucAPY330_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadHardCodedDropDowns()
    End Sub

#Region "Data Loading"
    ''' <summary>
    ''' Builds a three-row Key/Description table (blank, Y, N) and binds it to both combos with the
    ''' blank row selected. The columns are added on every call, so it runs once, from Load.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        With dtBlankEmp
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim drRow As DataRow

            drRow = .NewRow : drRow("Key") = "" : drRow("Description") = "" : .Rows.Add(drRow)
            drRow = .NewRow : drRow("Key") = "Y" : drRow("Description") = "Yes" : .Rows.Add(drRow)
            drRow = .NewRow : drRow("Key") = "N" : drRow("Description") = "No" : .Rows.Add(drRow)
        End With
        With Me.qcmbBlankEmp
            .Clear()
            .DataSource = dtBlankEmp
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any exception from preselecting the blank key is ignored, so loading still finishes.
            Try
                .SelectedValue = ""
            Catch ex As Exception
            End Try
        End With

        ' Copy gives the second combo its own table with the same columns and rows.
        dtDeleteExisting = dtBlankEmp.Copy()
        With Me.qcmbDeleteExisting
            .Clear()
            .DataSource = dtDeleteExisting
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedValue = ""
            Catch ex As Exception
            End Try
        End With

        Return ""
    End Function
#End Region

#Region "Send Data"
    ''' <summary>
    ''' Two 30-width space-filled fields, then the two keys. A blank key adds no character, so the
    ''' result varies in length.
    ''' </summary>
    Private Function GetData() As String
        Dim sSMLOAD As New StringBuilder(4000)
        With frmReport.SMLOAD
            sSMLOAD.Append(GetFixedLengthString(.qtxtBxFile.Text, 30, " "c, True))
            sSMLOAD.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sSMLOAD.Append(Me.qcmbBlankEmp.SelectedValue.ToString)
            sSMLOAD.Append(Me.qcmbDeleteExisting.SelectedValue.ToString)
        End With
        Return sSMLOAD.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sUFID As String = "00"
        Dim sDiNo As String = UserDiNo.PadLeft(3, "0"c)
        Dim sYear As String = UserYear.PadLeft(4, "0"c)
        Dim sSite As String = UserSite.PadLeft(4, "0"c)

        Dim sReportName As String = "smloadst.!pjsch.!pact         "
        Dim sDataString As String = frmReport.SMLOAD.GetData()
        ' The header before the report name is 2+3+4+4+37 = 50 characters. For example, a district
        ' number of "7" becomes "007". PadLeft never shortens longer values.
        msgSend = sUFID + sDiNo + sYear + sSite + Space(37) + sReportName + sDataString
    End Sub

    Public Sub ClearField()
        Me.qtxtBxRpTitle.Text = "" : Me.qcmbBlankEmp.SelectedValue = ""
        Me.qcmbDeleteExisting.SelectedValue = "" : Me.qtxtBxFile.Text = ""
    End Sub
#End Region
End Class
