' Collects the options for a leave-group report and packs them into one fixed-width request
' string. On load it builds two two-row lookup tables for the report-type and sort combo boxes. It
' also sets every history box's MaxLength to 6 or 8, depending on the socket proxy's server data
' type. The shared Send method builds the header and then calls GetData on the form's ABT650
' instance, which reads that instance's controls in a fixed order. ClearField resets the same
' controls and relies on the combo boxes already holding rows from the load step.
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls.TELTANORListSpecs

Imports System.Windows.Forms

Public Class ucABT650

    ''' <summary>
    ''' Both lookup tables live in this one DataSet, and each combo box is bound to its table rather
    ''' than to a copy.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    Private _dtSortOption As DataTable = _dsDropDownLists.Tables.Add("Sort")

    'Default Load of the page
    Private Sub ucABT600_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load hard coded drop downs
        LoadHardCodedDropDowns()

        ' The history boxes take 6 characters unless the server data type is "QDBI", which takes
        ' 8. GetData repeats this test, so the typing limit matches the field width it sends.
        qbttnLvGp.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        Dim _intHistoryLen As Integer
        If _MySocketProxy.ServerDataType <> "QDBI" Then
            _intHistoryLen = 6
        Else
            _intHistoryLen = 8
        End If
        qtxtHistory1.MaxLength = _intHistoryLen
        qtxtHistory2.MaxLength = _intHistoryLen
        qtxtHistory3.MaxLength = _intHistoryLen
        qtxtHistory4.MaxLength = _intHistoryLen
        qtxtHistory5.MaxLength = _intHistoryLen
        qtxtHistory6.MaxLength = _intHistoryLen
        qtxtHistory7.MaxLength = _intHistoryLen
        qtxtHistory8.MaxLength = _intHistoryLen
        qtxtHistory9.MaxLength = _intHistoryLen
        qtxtHistory10.MaxLength = _intHistoryLen
    End Sub

    Private Sub LoadHardCodedDropDowns()
        'Report Type
        With _dtReportType
            ' Clear removes rows only, so the two columns are added right after it.
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim datarw As DataRow
            datarw = .NewRow
            datarw("Key") = "1"
            datarw("Description") = "Report only"
            .Rows.Add(datarw)

            datarw = .NewRow
            datarw("Key") = "2"
            datarw("Description") = "Update and report"
            .Rows.Add(datarw)
        End With

        With qcmbBxReport
            .Clear()
            .DataSource = _dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Any error from selecting the first row is swallowed, so the list may be left with
            ' nothing selected.
            Try : .SelectedIndex = 0 : Catch ex As Exception : End Try
        End With

        'Sort Option
        With _dtSortOption
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim datarw As DataRow
            datarw = .NewRow
            datarw("Key") = "1"
            datarw("Description") = "Employee name"
            .Rows.Add(datarw)

            datarw = .NewRow
            datarw("Key") = "2"
            datarw("Description") = "Leave group/employee name"
            .Rows.Add(datarw)
        End With

        ' The sort list binds "Key" as its value, so GetData sends "1" or "2" rather than the
        ' description text.
        With qcmbSortOption
            .Clear()
            .DataSource = _dtSortOption
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try : .SelectedIndex = 0 : Catch ex As Exception : End Try
        End With

    End Sub

    Private Sub qbttnLvGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLvGp.Click
        ' Substring(0, 6) needs selTree to hold at least six characters, or it throws. The opened
        ' selector is given frmReport so it can refer back to the report form.
        Dim clsLeaveGroup As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "") With {._frmReport = frmReport}
        clsLeaveGroup.Show()
    End Sub

#Region "Send"
    ''' <summary>
    ''' msgSend is built in this order: "00", the user number padded to 3, the year padded to 4, the
    ''' site padded to 4, 37 spaces, the queue literal, then the data block. PadLeft never shortens
    ''' a value, so a longer user value widens the header and moves every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim _strActID As String = "00" _
        , _strYRNO As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c) _
        , _strFYYR As String = TELTANORClass.UserYear.PadLeft(4, "0"c) _
        , _strSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c) _
        , _strQueMsg As String = "abt650st.!pjsch.!pact         " _
        , _strNA37 As String = "" _
        , _strData As String

        For i As Integer = 1 To 37
            _strNA37 &= " "
        Next

        ' The data is read from frmReport.ABT650, not from this instance, which is why Send can be
        ' Shared.
        _strData = frmReport.ABT650.GetData

        msgSend = _strActID & _strYRNO & _strFYYR & _strSite & _strNA37 & _strQueMsg & _strData
    End Sub

    ''' <summary>
    ''' The fields are appended in this width order: title 30, report type 1, sort 1, ten leave
    ''' groups of 2, then ten history entries. If each GetFixedLengthString call returns its stated
    ''' width, the block is 52 + 60 = 112 characters (6-wide history) or 52 + 80 = 132 characters
    ''' (8-wide, QDBI).
    ''' </summary>
    Private Function GetData() As String
        Dim data As New Text.StringBuilder(4000)

        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
        ' SelectedValue is the bound "Key" column, so this one-character field holds "1" or "2".
        data.Append(GetFixedLengthString(frmReport.ABT650.qcmbBxReport.SelectedValue.ToString, 1, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp1.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp2.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp3.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp4.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp5.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp6.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp7.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp8.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp9.Text.ToString, 2, " "c, True))
        data.Append(GetFixedLengthString(frmReport.ABT650.qtxtLeaveGrp10.Text.ToString, 2, " "c, True))

        With data

            ' Uses the same rule as the load handler, so the width here matches the history boxes'
            ' MaxLength.
            Dim _intHistoryLen As Integer
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                _intHistoryLen = 6
            Else
                _intHistoryLen = 8
            End If

            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory1.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory2.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory3.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory4.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory5.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory6.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory7.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory8.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory9.Text.ToString, _intHistoryLen, " "c, True))
            .Append(GetFixedLengthString(frmReport.ABT650.qtxtHistory10.Text.ToString, _intHistoryLen, " "c, True))

        End With

        Return data.ToString

    End Function
#End Region

    Public Sub ClearField()

        qtxtBxRpTitle.Clear()
        ' Index 0 exists only after LoadHardCodedDropDowns has added its rows. Unlike the load
        ' step, this assignment has no Try around it.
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
        qtxtHistory1.Clear()
        qtxtHistory2.Clear()
        qtxtHistory3.Clear()
        qtxtHistory4.Clear()
        qtxtHistory5.Clear()
        qtxtHistory6.Clear()
        qtxtHistory7.Clear()
        qtxtHistory8.Clear()
        qtxtHistory9.Clear()
        qtxtHistory10.Clear()

    End Sub

End Class
