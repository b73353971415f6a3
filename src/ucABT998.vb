Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports System.Text

''' <summary>
''' Shell process for ABT998
''' </summary>
''' <remarks></remarks>
Public Class ucABT998
    Dim source As String

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Friend retrieve As String = ""
    Private _dtRunMode As New Data.DataTable
    Private _dtDistricts As New Data.DataTable("_dtDistricts")


    ''' <summary>
    ''' Runs when control is loaded
    ''' </summary>
    ''' <remarks>
    ''' Loads the shared fields on every report carapace
    ''' and sets the default values for all of the controls
    ''' </remarks>
    '''   
    Private Sub ucABT998_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        qdateCutoff.ClearDate()
        LoadHardCodedDropDowns()

    End Sub


    ''' <summary>
    ''' Loads all of the necessary combos
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadHardCodedDropDowns()

        With _dtRunMode
            Dim row2 As DataRow
            ' Clear removes rows but not columns, so this method runs once per instance; a second
            ' call fails adding existing columns.
            .Clear()
            .Columns.Add("Key", GetType(System.String))
            .Columns.Add("Description", GetType(System.String))


            row2 = .NewRow
            row2("Key") = "N"
            row2("Description") = "Report Only"
            .Rows.Add(row2)

            row2 = .NewRow
            row2("Key") = "Y"
            row2("Description") = "Update and Report"
            .Rows.Add(row2)
        End With
        qcmbUpdate.DataSource = _dtRunMode
        qcmbUpdate.ValueMember = "Key"
        qcmbUpdate.DisplayMember = "Description"
        qcmbUpdate.SelectedValue = "N"

        'LOAD SSN MASK 
        Try
            Dim dtSSNMask As New Data.DataTable("SSNMaskCombo")
            Dim row As DataRow
            Try

                'LOAD THE DATA TABLE
                With dtSSNMask
                    Dim index As Integer

                    .Clear()
                    .Columns.Add("Code", GetType(System.String))
                    .Columns.Add("Display", GetType(System.String))

                    'create a BLANK VALUE
                    row = .NewRow
                    ' Blank code lets the combo start with nothing chosen, and ClearField resets
                    ' to it.
                    row("Code") = ""
                    row("Display") = "Select One ..."
                    .Rows.Add(row) 'add the row to the table

                    'Create values for 0 to 9
                    For index = 0 To 9
                        row = .NewRow
                        row("Code") = index.ToString
                        row("Display") = index.ToString
                        .Rows.Add(row) 'add the row to the table
                    Next index

                    'create CODE L VALUE (left)
                    row = .NewRow
                    row("Code") = "L"
                    row("Display") = "L"
                    .Rows.Add(row) 'add the row to the table

                    'create CODE R VALUE (right)
                    row = .NewRow
                    row("Code") = "R"
                    row("Display") = "R"
                    .Rows.Add(row) 'add the row to the table

                End With
            Catch ex As Exception
            End Try

            'Data bind the combo to the data table
            With cboSSNMask
                .DataSource = dtSSNMask
                .DisplayMember = "Display"
                .ValueMember = "Code"
                .SelectedValue = ""
            End With
        Catch ex As Exception
        End Try

        'Load Districts  
        With _dtDistricts
            .Clear()
            .Columns.Add("Key", GetType(System.String))
            .Columns.Add("Description", GetType(System.String))
            ' Every dictionary value must be a DISTRICT, or the DirectCast throws.
            For Each d As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim row As DataRow
                row = .NewRow
                row("Key") = DirectCast(d.Value, DISTRICT).No
                row("Description") = DirectCast(d.Value, DISTRICT).No & " - " & DirectCast(d.Value, DISTRICT).Name
                .Rows.Add(row)
            Next

        End With

        'Data bind the combo to the data table
        Dim dtDistrict As Data.DataTable = (New DataView(_dtDistricts) With {.Sort = "Key"}).ToTable("District", True, _
                                                                  "Key", _
                                                                  "Description")
        ' The source view drops duplicate Key/Description pairs and sorts by Key as text.
        With qcmbDistrict
            .Clear()
            .DataSource = dtDistrict
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedValue = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
            Catch ex As Exception
                'District number from the user does not exist
                'in the tbPPDistricts table
            End Try
        End With

    End Sub

#Region "Send / Get Data (Primary sending process)"
    'Purpose: Format a string of control values
    Public Shared Sub Send(ByRef msgSend As String)
        'Sends back a string of parameters
        Dim sPgmNo As String = "00"
        Dim sDistrict As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim sYY As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0")
        Dim sSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
        Dim ProcName As String = "abt998st.!pjsch.!pact         "
        Dim msgLiteral As String = ""
        Dim index As Integer
        For index = 1 To 37
            msgLiteral = msgLiteral & " "
        Next
        'Param string
        Dim msgData As String = frmReport.ABT998.GetData

        ' Layout is 2-char program number, 3-char district, 4-char year, 4-char site, 37 blanks
        ' and the 30-char procedure name, so the parameter data starts at offset 80. PadLeft only
        ' pads, so a longer value shifts every later field.
        msgSend = sPgmNo + sDistrict + sYY + sSite + msgLiteral + ProcName + msgData

    End Sub

    Private Function GetData() As String
        Dim msgData As New StringBuilder(4000)
        With RalviDor.frmReport.ABT998

            ' The trailing numbers are the running field end offsets: title 1-30, district 31-33.
            msgData.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, _
                                              " "c, True)) '30
            ' A district must be selected; a Nothing SelectedValue throws here.
            msgData.Append(.qcmbDistrict.SelectedValue.ToString.PadLeft(3, "0")) '33
            msgData.Append(.UcMFLeaveGroup1.GetValuesAsString)
            ' One character, N or Y, from the run mode table.
            msgData.Append(.qcmbUpdate.SelectedValue.ToString)
            ' Cutoff date is written as eight digits, MMDDCCYY.
            msgData.Append(getMMDDCCYYStringFromDate(.qdateCutoff.DateOnScreen))
            ' The blank "Select One" code adds no character, so the message ends one character
            ' earlier.
            msgData.Append(.cboSSNMask.SelectedValue.ToString)
        End With
        Return msgData.ToString
    End Function

    ''' <summary>
    ''' Restores the same defaults the load sets.
    ''' </summary>
    Public Sub ClearField()
        Me.cboSSNMask.SelectedValue = ""
        Me.qcmbDistrict.SelectedValue = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
        Me.qcmbUpdate.SelectedValue = "N"

        Me.UcMFLeaveGroup1.ClearField()

        Me.qtxtBxRpTitle.Clear()
        Me.qdateCutoff.ClearDate()

    End Sub
#End Region
End Class
