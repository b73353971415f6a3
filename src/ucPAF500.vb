' Collects a cutoff date, a board date and a run type of 1 or 2, and packs them into one
' fixed-layout request string. Load fills the run-type drop-down and then resets the inputs. Send
' is shared and reads its payload from the instance frmReport.PAF500, so that instance must be
' loaded before Send is called.
Imports System
Imports System.Data
Imports System.Text

Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.DropDowns
Imports TELTANORSystem.TELTANORErrorTracking
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations


Public Class ucPAF500
    ''' <summary>
    ''' Backing table for qcmbRunType; the value sent in the request comes from its Key column.
    ''' </summary>
    Private _dtType As New DataTable("_dtType")

    Private Sub ucPAF500_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drop-down must be bound first, because SelectedValue in ClearField only matches a
        ' row once DataSource and ValueMember are set.
        LoadHardCodedDropDowns()
        ClearField()
    End Sub

    Private Function LoadHardCodedDropDowns() As String
        With _dtType
            ' Clear removes rows but keeps columns, so adding the columns below relies on this
            ' running only once per instance.
            .Clear()
            .Columns.Add("Key", type.GetType("System.String"))
            .Columns.Add("Description", type.GetType("System.String"))

            Dim dr As DataRow

            dr = .NewRow
            dr.Item("Key") = "1"
            dr.Item("Description") = "1 - prelist (print flag not updated"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Key") = "2"
            dr.Item("Description") = "2 - final (print flag updated"
            .Rows.Add(dr)

            With qcmbRunType
                .DataSource = _dtType
                .ValueMember = "Key"
                .DisplayMember = "Description"
                .SelectedValue = "1"
            End With
        End With
        Return ""
    End Function
    ''' <summary>
    ''' The header is "00", then UserDiNo, UserYear and UserSite left-padded with zeros (UserDiNo
    ''' "7" becomes "007"), then 37 spaces and the program name. PadLeft never truncates, so a
    ''' longer value shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Const routingid As String = "00"

        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim progname As String = "paf500st.!pjsch.!pact         "
        Dim blanks As String = ""
        For i As Integer = 1 To 37
            blanks &= " "
        Next
        Dim allData As String = frmReport.PAF500.GetData
        msgSend = routingid & diNo & year & site & blanks & progname & allData
    End Sub

    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(4000)
        With frmReport.PAF500
            ' The payload is the cutoff date, then the board date, then the run-type key.
            sb.Append(modGlobal.getMMDDCCYYStringFromDate(qdateCutoff.DateOnScreen))
            sb.Append(modGlobal.getMMDDCCYYStringFromDate(qdateBoard.DateOnScreen))
            sb.Append(.qcmbRunType.SelectedValue.ToString)
        End With
        Return sb.ToString
    End Function

    Public Sub ClearField()
        qdateCutoff.ClearDate()
        qdateBoard.ClearDate()
        qcmbRunType.SelectedValue = "1"
    End Sub
End Class
