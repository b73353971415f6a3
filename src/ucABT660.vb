' Builds the parameter screen for a report: a title, a report type, a sort option and a date
' range. Load fills the two dropdowns from in-memory tables and blanks the dates. The shared Send
' then reads those values back through frmReport.ABT660, not through Me. It prefixes them with a
' user header to form one fixed-position request string, returned through msgSend.
Imports TELTANORSystem.GUI.Controls
Imports System.Text

Public Class ucABT660

#Region " Private Member(s) "

    ''' <summary>
    ''' Holds both dropdown tables, and each table is created and added here when the control is
    ''' constructed.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")

    Private _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    Private _dtSortOption As DataTable = _dsDropDownLists.Tables.Add("Sort")

#End Region

#Region " Event Handlers "


    ''' <summary>
    ''' The dropdowns are filled before anything else so that their first items can be selected.
    ''' </summary>
    Private Sub ucABT600_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadHardCodedDropDowns()

        Me.qdateDateFrom.ClearDate()
        Me.qdateDateTo.ClearDate()

    End Sub

#End Region

#Region " Private Sub(s) "

    ''' <summary>
    ''' Both lists store a string Key that is sent in the request and show the Description, so
    ''' "Update and report" sends "2".
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        With _dtReportType
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim _drRow As DataRow = .NewRow()
            _drRow("Key") = "1"
            _drRow("Description") = "Report only"
            .Rows.Add(_drRow)
            _drRow = .NewRow()
            _drRow("Key") = "2"
            _drRow("Description") = "Update and report"
            .Rows.Add(_drRow)
        End With

        With qcmbBxReport
            .Clear()
            .DataSource = _dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Any exception from selecting the first row is swallowed, which leaves the selection
            ' as it was.
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        With _dtSortOption
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim _drRow As DataRow = .NewRow()
            _drRow("Key") = "1"
            _drRow("Description") = "Employee name"
            .Rows.Add(_drRow)
            _drRow = .NewRow()
            _drRow("Key") = "2"
            _drRow("Description") = "Leave group/employee name"
            .Rows.Add(_drRow)
        End With

        With qcmbSortOption
            .Clear()
            .DataSource = _dtSortOption
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub

#End Region

#Region " Friend Shared Sub(s) "

    ''' <summary>
    ''' The header is "00" followed by the user number, year and site, each left-padded with zeros.
    ''' After it come 37 spaces, the fixed program literal and then the field data. PadLeft only
    ''' widens a value, so an over-long value keeps its length and shifts every later position.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Const teltanor_leadin As String = "00"
        Dim teltanor_diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
        ' A user number of "7" becomes "007".
        teltanor_diNo = teltanor_diNo.PadLeft(3, CChar("0"))

        Dim teltanor_prcYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
        teltanor_prcYear = teltanor_prcYear.PadLeft(4, CChar("0"))

        Dim teltanor_prcSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite
        teltanor_prcSite = teltanor_prcSite.PadLeft(4, CChar("0"))

        Dim progValue As String = "abt660st.!pjsch.!pact         "
        Dim cntChar As String = ""
        ' Builds the 37-space filler one character at a time.
        For _ctct As Integer = 1 To 37
            cntChar &= " "
        Next

        Dim itemToSend As String

        itemToSend = frmReport.ABT660.GetData()

        msgSend = teltanor_leadin & teltanor_diNo & teltanor_prcYear & teltanor_prcSite & cntChar & progValue & itemToSend

    End Sub

#End Region

#Region " Private Function(s) "

    ''' <summary>
    ''' The requested widths are 30 for the title, 1 each for the two keys and 8 for each date. Two
    ''' spaces follow each date, giving 52 characters when each call returns its requested width.
    ''' </summary>
    Private Function GetData() As String

        Dim dataString As New StringBuilder(4000)

        dataString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.ABT660.qtxtBxRpTitle.Text.ToString(), 30, " "c, True))
        dataString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.ABT660.qcmbBxReport.SelectedValue.ToString(), 1, " "c, True))
        dataString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.ABT660.qcmbSortOption.SelectedValue.ToString(), 1, " "c, True))
        dataString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.ABT660.qdateDateFrom.DateOnScreen), 8, " "c, True))
        dataString.Append(Space(2))
        dataString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.ABT660.qdateDateTo.DateOnScreen), 8, " "c, True))
        dataString.Append(Space(2))

        Return dataString.ToString()

    End Function

#End Region

#Region " Public Sub(s) "

    ''' <summary>
    ''' Resets the control to the same state that Load leaves it in, with key "1" selected in both
    ''' lists.
    ''' </summary>
    Public Sub ClearField()

        Me.qtxtBxRpTitle.Clear()

        Me.qcmbBxReport.SelectedIndex = 0
        Me.qcmbSortOption.SelectedIndex = 0

        Me.qdateDateFrom.ClearDate()
        Me.qdateDateTo.ClearDate()

    End Sub

#End Region

End Class
