' Supplies the report's sort choices and turns the on-screen settings into one fixed-width request
' string. On load, a two-row Sort table is built and bound to the sort combo box, and the tab
' selected on frmPYC010 sets the caption of the second row. Send builds the header from the user's
' DI number, year and site, then appends GetData's body. That body is read from the shared
' frmReport.PYC010 instance, so that instance must hold the current title and sort.
Imports System.Text
Imports QSSSystem.QSSNetBase.QSSClass
Imports QSSSystem.GUI.Controls
Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Imports QSSSystem.QSSNetBase
Imports QSSSystem.Data

Public Class ucPYC010

    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Holds the Key/Description rows bound to qcmbBxSort.
    ''' </summary>
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Sort")

    Private Sub ucPYC010_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        Dim _dr As DataRow
        '
        ' Build Sort ComboBox
        '
        With _dtSort
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            '
            _dr = _dtSort.NewRow
            ' Key "1" is the default that ClearField restores, and the selected Key becomes the
            ' sort character in GetData.
            _dr("Key") = "1"
            _dr("Description") = "Report Cycle"
            _dtSort.Rows.Add(_dr)
            '
            _dr = _dtSort.NewRow
            _dr("Key") = "2"
            ' Only the tab values "0", "1" and "2" set a description; any other value leaves the
            ' second row's Description empty.
            Select Case frmPYC010.RecordTabSelected
                Case "0"
                    '
                    ' Cycle Names Report
                    '
                    _dr("Description") = "Report Cycle Name"
                Case "1"
                    '
                    ' Pay Dates/Cycle Dates Report
                    '
                    _dr("Description") = "Pay Name/Start Date"
                Case "2"
                    '
                    ' Drag Codes Report
                    '
                    _dr("Description") = "Payroll"
            End Select
            _dtSort.Rows.Add(_dr)
        End With
        '
        With qcmbBxSort
            .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' Selecting the first row makes Key "1" the starting sort; any failure here is
                ' swallowed so loading goes on.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
        '
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Integer
        '
        ' For Control Purposes, this cannot cannot be removed
        '
        '  Control Field
        '
        Dim task As String = "00"
        '
        '  User Interface Elements
        '
        Dim userDINo As String = QSSClass.UserDiNo.PadLeft(3, "0")
        Dim userYear As String = QSSClass.UserYear.PadLeft(4, "0")
        Dim userSite As String = QSSClass.UserSite.PadLeft(4, "0")

        Dim socialText As String = "pyc100st.!pjsch.!pact         "

        Dim jobPositions As String = ""
        '
        For i = 1 To 37
            jobPositions = jobPositions + " "
        Next
        '
        ' The Send string needed by RTSI  
        '
        Dim data As String = frmReport.PYC010.GetData()
        msgSend = task + userDINo + userYear + userSite + jobPositions + socialText + data
    End Sub
    Private Function GetData() As String
        Dim _sText As New StringBuilder(4000)
        With _sText
            ' The title is requested at length 30 with a space filler; a two-digit report code and
            ' the sort key follow.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PYC010.qtxtBxRpTitle.Text.ToString, 30, " ", True))
            ' An unmatched tab value appends no report code, which shortens the body.
            Select Case frmPYC010.RecordTabSelected
                Case "0"
                    '
                    ' Cycle Names Report
                    '
                    .Append("01")
                Case "1"
                    '
                    ' Pay Dates/Cycle Dates Report
                    '
                    .Append("02")
                Case "2"
                    '
                    ' Drag Codes Report
                    '
                    .Append("03")
            End Select
            .Append(CoreRoutines.GetFixedLengthString(frmReport.PYC010.qcmbBxSort.SelectedValue.ToString, 1, " ", True))
        End With
        Return _sText.ToString
    End Function

    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qcmbBxSort.SelectedValue = "1"
    End Sub
End Class
