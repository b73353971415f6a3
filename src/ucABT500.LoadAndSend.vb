Partial Public Class ucABT500
    Inherits System.Windows.Forms.UserControl

    Private Sub ucABT600_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'add drop down default values
        LoadHardCodedDropDowns()

        ' add image to button
        qbttnLvGp.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnAR.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' start the date fields empty
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        ' set defaults on mask dropdown
        qcmbBxSsnMask.SelectedIndex = 0

    End Sub

    ' populate any drop down boxes with ABT Hard coded values
    Private Sub LoadHardCodedDropDowns()

        ' REPORT TYPE

        ' Clear datatable
        _dtReportType.Clear()

        ' Add the two columns
        _dtReportType.Columns.Add("Key", System.Type.GetType("System.String"))
        ' DataTable.Clear removes rows but keeps columns, so these Add calls succeed only on the
        ' first run. A second call would throw on the duplicate column names.
        _dtReportType.Columns.Add("Description", System.Type.GetType("System.String"))

        ' Add the new values
        Dim dtRow As DataRow
        dtRow = _dtReportType.NewRow
        dtRow("Key") = "R"
        dtRow("Description") = "Report only"
        _dtReportType.Rows.Add(dtRow)

        dtRow = _dtReportType.NewRow
        dtRow("Key") = "U"
        dtRow("Description") = "Update and report"
        _dtReportType.Rows.Add(dtRow)

        With qcmbBxReport
            ' Clear out the dropdown and set the datasource, id field and display field
            .Clear()
            .DataSource = _dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Set the default value
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' SORT OPTION

        ' Clear datatable
        _dtSortOption.Clear()

        ' Add the two columns
        _dtSortOption.Columns.Add("Key", System.Type.GetType("System.String"))
        _dtSortOption.Columns.Add("Description", System.Type.GetType("System.String"))

        ' Add the new values
        dtRow = _dtSortOption.NewRow
        dtRow("Key") = "L"
        dtRow("Description") = "Leave Group"
        _dtSortOption.Rows.Add(dtRow)

        dtRow = _dtSortOption.NewRow
        dtRow("Key") = "A"
        dtRow("Description") = "Alpha"
        _dtSortOption.Rows.Add(dtRow)

        With qcmbSortOption
            ' Clear out the dropdown and set the datasource, id field and display field
            .Clear()
            .DataSource = _dtSortOption
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Set the default value
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' INCLUDE ALL LEAVE GROUPS

        ' Clear datatable
        _dtIncludeLG.Clear()

        ' Add the two columns
        _dtIncludeLG.Columns.Add("Key", System.Type.GetType("System.String"))
        _dtIncludeLG.Columns.Add("Description", System.Type.GetType("System.String"))

        ' Add the new values
        dtRow = _dtIncludeLG.NewRow
        ' The blank first row is the default at index 0, so neither Include nor Exclude is chosen
        ' until the user picks one.
        dtRow("Key") = " "
        dtRow("Description") = " "
        _dtIncludeLG.Rows.Add(dtRow)

        dtRow = _dtIncludeLG.NewRow
        dtRow("Key") = "I"
        dtRow("Description") = "Include"
        _dtIncludeLG.Rows.Add(dtRow)

        dtRow = _dtIncludeLG.NewRow
        dtRow("Key") = "E"
        dtRow("Description") = "Exclude"
        _dtIncludeLG.Rows.Add(dtRow)

        With qcmbLGInclude
            ' Clear out the dropdown and set the datasource, id field and display field
            .Clear()
            .DataSource = _dtIncludeLG
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Set the default value
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' INCLUDE ALL ABSENCE REASONS

        ' dataTable exists, leave it alone
        ' make a copy of it
        _dtIncludeAR = _dtIncludeLG.Copy

        ' bind copy to dropdown, do not load values
        With qcmbARInclude
            ' Clear out the dropdown and set the datasource, id field and display field
            .Clear()
            .DataSource = _dtIncludeAR
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Set the default value
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub

    Private Sub qbttnLvGp_Click(sender As Object, e As EventArgs) Handles qbttnLvGp.Click

        ' Substring throws if selTree is shorter than six characters.
        Dim frmFrom As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "")
        frmFrom._frmReport = frmReport
        ' Show is modeless, so this handler returns before any selection is made.
        frmFrom.Show()

    End Sub

    Private Sub qbttnAR_Click(sender As Object, e As EventArgs) Handles qbttnAR.Click

        Dim frmFrom As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "absence reason", "")
        frmFrom._frmReport = frmReport
        frmFrom.Show()

    End Sub

    ' CREATE MESSAGE STRING TO SEND TO HOST
    Public Shared Sub Send(ByRef msgSend As String)

        ' hard code values:  header record
        Dim hdrRecType As String = "00"

        ' values taken from login: header record
        Dim hdrDiv As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        ' PadLeft only widens. A value longer than its width is kept whole and shifts every later
        ' field. Example: a year of "24" becomes "0024".
        Dim hdrYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim hdrSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        ' The trailing spaces are part of this fixed-width field. Trimming them would move where
        ' dataRows begins.
        Dim sense1132 As String = "abt500st.!pjsch.!pact         " ' Sense Switch 11-32

        ' empty propositional switches
        Dim propsw1131 As String = ""
        ' The header is 2+3+4+4 = 13 characters, so these 37 spaces fill positions 14 to 50 and
        ' the sense switch field starts at position 51.
        For ix As Integer = 1 To 37
            propsw1131 = propsw1131 + " "
        Next

        ' get the data rows
        Dim dataRows As String = frmReport.ABT500.GetData

        'assemble the message
        msgSend = hdrRecType & hdrDiv & hdrYear & hdrSite & propsw1131 & sense1132 & dataRows

    End Sub

End Class
