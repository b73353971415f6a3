''' <summary>
''' A user control that builds three dropdowns and turns the entered file names and choices into a
''' fixed-width report request string. On load, two dropdowns are filled from small in-memory tables
''' and one from the district dictionary, and each gets a default selection. Send builds a header
''' from the user's district, year and site, adds padding and the selected tree path, and then
''' appends the field data from GetData. GetData reads frmReport.CRD005 rather than Me, so the
''' values sent are the ones on that form's instance. ClearField restores the same defaults that the
''' load step sets.
''' </summary>
Public Class ucCRD005

    'Data Tables for hard-coded dropdowns
    Private _dtUseSSNSEID As New DataTable("_dtUseSSNSEID")
    Private _dtSSNFormat As New DataTable("_dtSSNFormat")
    ''' <summary>
    ''' Holds the raw district rows; the combo box is bound to a sorted, de-duplicated copy, not to
    ''' this table.
    ''' </summary>
    Private _dtDistricts As New DataTable("_dtDistricts")



    Private Sub ucCRD005_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.Load

        ' Each loader binds its own combo box and picks its default.
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()

    End Sub


    ''' <summary>
    ''' Loads any drop down items that are not loaded from the databases and hard coded in
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadHardCodedDropDowns()

        'Uses SSN/SEID
        With _dtUseSSNSEID
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dataRow As DataRow

            dataRow = .NewRow
            dataRow("Key") = "1"
            dataRow("Description") = "1 - SSN"
            .Rows.Add(dataRow)

            dataRow = .NewRow
            dataRow("Key") = "2"
            dataRow("Description") = "2 - SEID"
            .Rows.Add(dataRow)
        End With

        'set combo box datasource etc
        With qcmbUseSSNSEID
            .Clear()    'Clears and redefines
            .DataSource = _dtUseSSNSEID
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any exception from setting the default is swallowed, so loading goes on with
            ' whatever selection the combo box then holds.
            Try
                .SelectedValue = "1"
            Catch ex As Exception

            End Try
        End With


        'SSNFormat
        With _dtSSNFormat
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dataRow As DataRow

            dataRow = .NewRow
            dataRow("Key") = "0"
            dataRow("Description") = "0 - SSN not used (SEID used)"
            .Rows.Add(dataRow)

            dataRow = .NewRow
            dataRow("Key") = "1"
            dataRow("Description") = "1 - SSN is 9 digits, no format"
            .Rows.Add(dataRow)

            dataRow = .NewRow
            dataRow("Key") = "2"
            dataRow("Description") = "2 - SSN is 0 + 9 digits, no format"
            .Rows.Add(dataRow)

            dataRow = .NewRow
            dataRow("Key") = "3"
            dataRow("Description") = "3 - SSN is nnn-nn-nnnn format"
            .Rows.Add(dataRow)

            dataRow = .NewRow
            dataRow("Key") = "4"
            dataRow("Description") = "4 - SSN is 0 + nnn-nn-nnnn format"
            .Rows.Add(dataRow)
        End With

        'set combo box datasource etc
        With qcmbSSNFormat
            .Clear()    'Clears and redefines
            .DataSource = _dtSSNFormat
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' These defaults, "0" here and "1" for SSN/SEID, are the same values ClearField
                ' restores.
                .SelectedValue = "0"
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Loads the District dropdown for user selection
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDistrictDropdown()

        'District
        With _dtDistricts
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            'load up all the districts
            For Each districtItem As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim dataRow As DataRow
                dataRow = .NewRow
                dataRow("Key") = CType(districtItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No
                dataRow("Description") = CType(districtItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No & " - " & CType(districtItem.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name
                .Rows.Add(dataRow)
            Next

        End With

        'set combo box datasource etc
        Dim dt As DataTable
        ' Key is a string column, so the sort is textual: keys "2" and "10" come out as "10", "2".
        With New DataView(_dtDistricts)
            .Sort = "Key"
            ' Passing True for distinct drops rows whose Key and Description are both repeated.
            dt = .ToTable("District", True, "Key", "Description")
        End With

        With qcmbDistrict
            .Clear()    'Clears and redefines
            .DataSource = dt
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                ' Preselects the user's own district; if no row has that key, the error is
                ' ignored.
                .SelectedValue = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Returns the message through the ByRef argument. The header is "00", then the district padded
    ''' to 3 digits ("7" becomes "007"), the year and site each padded to 4, then 37 spaces: 50
    ''' characters before the tree path.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        'subroutine to put together string to send back to HrxLaunch and eventually WinHRX

        Dim rx, di, yr, si As String
        rx = "00"
        di = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        yr = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        si = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The selected tree path, followed by a fixed marker and nine trailing spaces.
        Dim stpjsch As String = frmReport.selTree & "st.!pjsch.!pact" & "         "
        Dim j0 As String = ""
        For i As Integer = 1 To 37
            j0 = j0 & " "
        Next

        ' Calls the private GetData, which is reachable here because Send is in the same class.
        Dim resultString As String = frmReport.CRD005.GetData()

        msgSend = rx & di & yr & si & j0 & stpjsch & resultString

    End Sub


    ''' <summary>
    ''' Combines the entered values into the fixed-length string sent with the report request
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetData() As String

        ' Uses a capacity well above the requested widths, which total 58 characters.
        Dim sbResultString As New System.Text.StringBuilder(4000)

        ' The widths requested place the three file names at offsets 0, 18 and 36, the district at
        ' 54, the SSN/SEID choice at 56 and the SSN format at 57. Each combo box must have a
        ' selection here, or SelectedValue.ToString will fail on Nothing.
        With frmReport.CRD005
            'Credential File Name
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtCredFile.Text, 18, " "c, True))

            'SSN File Name
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtSSNFile.Text, 18, " "c, True))

            'Subset File Name
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtSubsetFile.Text, 18, " "c, True))

            'Selected District
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedValue.ToString, 2, " "c, True))

            'UseSSNSEID
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbUseSSNSEID.SelectedValue.ToString, 1, " "c, True))

            'SSNFormat
            sbResultString.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbSSNFormat.SelectedValue.ToString, 1, " "c, True))
        End With

        Return sbResultString.ToString
    End Function


    ''' <summary>
    ''' Empties the three file name boxes and puts the dropdowns back on their load defaults, with
    ''' the district set to the user's own.
    ''' </summary>
    Public Sub ClearField()

        qtxtCredFile.Clear()
        qtxtSSNFile.Clear()
        qtxtSubsetFile.Clear()
        qcmbDistrict.SelectedValue = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
        qcmbSSNFormat.SelectedValue = "0"
        qcmbUseSSNSEID.SelectedValue = "1"
    End Sub
End Class
