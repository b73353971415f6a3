' Collects options for a report (a title, a report type, a sort order and up to ten leave groups)
' and packs them into one fixed-position request string. Loading the control binds the report-type
' and sort combos to two in-memory tables, and a button opens a master-file selector for leave
' groups. Send is Shared and works on the instance held in frmReport.ABT600: it builds a header
' from the user's number, year and site, then appends the field block from GetData. ClearField
' puts the controls back to their first choices, so the combos must already be bound by Load.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Class ucABT600
    ''' <summary>
    ''' Holds both lookup tables, so each combo binds to a DataTable that lives as long as the
    ''' control does.
    ''' </summary>
    Dim _dsDropDownLists As New DataSet("DropDownList")
    Dim _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    Dim _dtSortOption As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private Sub ucABT600_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        qbttnLvGp.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub
    Private Sub LoadHardCodedDropDowns()
        Dim _drRow As DataRow
        With _dtReportType
            'Load Data tables
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            _drRow = .NewRow()
            _drRow("Key") = "1"
            _drRow("Description") = "Report only"
            .Rows.Add(_drRow)
            _drRow = .NewRow()
            _drRow("Key") = "2"
            _drRow("Description") = "Update and report"
            .Rows.Add(_drRow)
            'Load the combo object
            With qcmbBxReport
                .Clear()
                .DataSource = _dtReportType
                .ValueMember = "Key"
                .DisplayMember = "Description"
                ' Any exception from selecting the first row is swallowed, and the combo keeps
                ' whatever selection it had.
                Try
                    .SelectedIndex = 0
                Catch ex As Exception

                End Try

            End With
        End With
        With _dtSortOption
            'Load Data tables
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            _drRow = .NewRow()
            _drRow("Key") = "1"
            _drRow("Description") = "Employee name"
            .Rows.Add(_drRow)
            _drRow = .NewRow()
            _drRow("Key") = "2"
            _drRow("Description") = "Leave group/employee name"
            .Rows.Add(_drRow)
            'Load the combo object
            With qcmbSortOption
                .Clear()
                .DataSource = _dtSortOption
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Index 0 is the row with key "1", Employee name, which ClearField also
                    ' restores.
                    .SelectedIndex = 0
                Catch ex As Exception

                End Try

            End With
        End With
    End Sub

    Private Sub qbttnLvGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLvGp.Click
        ' Substring(0, 6) throws unless selTree holds at least six characters. The selector is
        ' shown modeless, so this handler returns at once.
        Dim _frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "")
        _frmMasterFileSelect._frmReport = frmReport
        _frmMasterFileSelect.Show()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim _colNo As Integer
        Dim _msgSend1 As String 'Message Action code
        Dim _msgSend2 As String 'User id
        Dim _msgSend3 As String 'User Year
        Dim _msgSend4 As String 'User Company
        Dim _msgSend5 As String 'Format
        Dim _msgSend5tmp As String 'Temp value 2 to hold long spaces
        Dim _msgSend6 As String 'Data
        _msgSend1 = "00"
        ' PadLeft only widens. A user number longer than three characters passes through whole and
        ' shifts every later position in the message.
        _msgSend2 = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        _msgSend3 = TELTANORClass.UserYear.PadLeft(4, "0"c)
        _msgSend4 = TELTANORClass.UserSite.PadLeft(4, "0"c)
        _msgSend5 = "abt600st.!pjsch.!pact         " 'abt600st= report code, !pjsch picks the report's format, !pact means do not print format (set format id and version no. and other parameters)
        _msgSend5tmp = ""
        ' Builds 37 spaces. In the final message they come before the format string, even though
        ' they are declared after it.
        For _colNo = 1 To 37
            _msgSend5tmp = _msgSend5tmp + " "
        Next
        _msgSend6 = frmReport.ABT600.GetData()
        ' The result goes back through the ByRef argument, in this order: action code 00, user,
        ' year, site, 37 spaces, format, then data. For example, a one-digit user 7 becomes 007.
        msgSend = _msgSend1 + _msgSend2 + _msgSend3 + _msgSend4 + _msgSend5tmp + _msgSend5 + _msgSend6
    End Sub
    ''' <summary>
    ''' Reads its fields through frmReport.ABT600, the same instance that Send calls this on.
    ''' </summary>
    Private Function GetData() As String
        Dim _msgSend6 As New System.Text.StringBuilder(4000)
        ' Widths are passed as 30 for the title, 1 each for report type and sort, then 2 for each
        ' of ten leave groups. That gives 30 + 1 + 1 + 20 = 52 characters when each call returns
        ' exactly its width.
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
        ' SelectedValue is the Key column, so the report type goes out as "1" or "2". If nothing
        ' is selected, SelectedValue is Nothing and ToString throws.
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qcmbBxReport.SelectedValue.ToString, 1, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))
        ' The ten leave-group boxes follow in order 1 to 10, so a code's position in the message
        ' depends on which box holds it.
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp1.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp2.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp3.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp4.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp5.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp6.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp7.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp8.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp9.Text.ToString, 2, " "c, True))
        _msgSend6.Append(CoreRoutines.GetFixedLengthString(frmReport.ABT600.qtxtLeaveGrp10.Text.ToString, 2, " "c, True))
        Return _msgSend6.ToString()
    End Function

    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        ' Index 0 selects key "1" in each combo. This needs the tables that Load binds.
        qcmbBxReport.SelectedIndex = 0
        qcmbSortOption.SelectedIndex = 0
        qtxtLeaveGrp1.Clear()
        qtxtLeaveGrp2.Clear()
        qtxtLeaveGrp3.Clear()
        qtxtLeaveGrp4.Clear()
        qtxtLeaveGrp5.Clear()
        qtxtLeaveGrp6.Clear()
        qtxtLeaveGrp7.Clear()
        qtxtLeaveGrp8.Clear()
        qtxtLeaveGrp9.Clear()
        qtxtLeaveGrp10.Clear()
    End Sub
End Class
