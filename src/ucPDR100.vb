' Collects the parameters for a report request and turns them into one fixed-layout message
' string. On load, the report-style combo gets two fixed choices and the district combo is filled
' from the shared district dictionary, keeping only allowed districts and selecting the user's
' own. GetData reads the instance held in frmReport.PDR100 and packs three fields: the title, the
' district code and the style key. Send puts the user's district, year and site in front of those
' parameters. The parameters depend on the district list that Load builds.
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase
Public Class ucPDR100

    ''' <summary>
    ''' Set during the district load to the name of the user's own district, and used as the text of
    ''' the fallback item.
    ''' </summary>
    Dim holdLDistrictName As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private _dtReportType As New DataTable

    Private _UserSec As String
    ''' <summary>
    ''' Index of the user's district in qcmbDistrict, which ClearField restores.
    ''' </summary>
    Private intDistrictDefault As Integer

    Private Sub ucPDR100_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        ' In the "pdr100ld" selection the district stays locked to the default chosen by
        ' LoadDistrictDropdown.
        If frmReport.selTree = "pdr100ld" Then qcmbDistrict.Enabled = False
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With _dtReportType
            ' Clear removes only rows, so this method must run once per control, because adding
            ' the same column names again raises a duplicate-name error.
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim nRow As DataRow = _dtReportType.NewRow
            nRow("Key") = "N"
            nRow("Description") = "Report Only"
            _dtReportType.Rows.Add(nRow)
            nRow = _dtReportType.NewRow()
            nRow("Key") = "Y"
            nRow("Description") = "Report and Update"
            _dtReportType.Rows.Add(nRow)
            qcmbBxReport.DataSource = _dtReportType
            qcmbBxReport.ValueMember = "Key"
            qcmbBxReport.DisplayMember = "Description"
            qcmbBxReport.SelectedValue = "N"
        End With
    End Sub

    Private Sub LoadDistrictDropdown()
        Dim nDist As String = Nothing
        Dim strSQL As New System.Text.StringBuilder
        intDistrictDefault = 0
        With qcmbDistrict
            .Items.Clear()
            Dim lDefaultPosition As Integer
            For Each item In _DistrictDictionary
                Dim sDino As String = CType(item.Value, DISTRICT).No
                If sDino = UserDiNo Then
                    holdLDistrictName = CType(item.Value, DISTRICT).Name
                End If
                If IsDistrictAllowed(sDino) Then
                    nDist = sDino & " - " & CType(item.Value, DISTRICT).Name
                    ' Dictionary entries that give the same item text are added only once.
                    If Not .Items.Contains(nDist) Then
                        .Items.Add(nDist)
                    End If
                End If
            Next
            ' When no district is allowed, the list holds only the user's district, so a selection
            ' always exists.
            If .Items.Count = 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
            End If
            lDefaultPosition = -1
            For xx As Integer = 0 To .Items.Count - 1
                ' The match uses the item text before " - ", so every item must begin with the
                ' district number. The loop stops at the first match.
                If CType(.Items(xx), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = xx
                    lDefaultPosition = xx
                    intDistrictDefault = xx
                    Exit Sub
                End If
            Next
            ' If the user's district is filtered out, it is appended and selected. For example,
            ' with items "01 - A" and "02 - B" and user "05", it lands at index 2, which becomes
            ' the default.
            If lDefaultPosition < 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                For xx As Integer = 0 To .Items.Count - 1
                    If CType(.Items(xx), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = xx
                        lDefaultPosition = xx
                        intDistrictDefault = xx
                        Exit Sub
                    End If
                Next
            End If
        End With

    End Sub

    Private Function GetData() As String

        'initialize
        Dim strbuffer As New Text.StringBuilder(4000)

        With frmReport.PDR100
            ' Report Title
            strbuffer.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CStr(.qtxtBxRpTitle.Text), 30, " "c, True))
            ' Report District
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                ' The district code is cut from the start of the item text, so "12 - East" gives
                ' "12". In the QDBI case the first three characters are trimmed to "12" and filled
                ' with zeros to three characters.
                strbuffer.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CStr(.qcmbDistrict.SelectedItem.ToString().Substring(0, 2)), 2, " "c, True))
            Else
                strbuffer.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CStr(.qcmbDistrict.SelectedItem.ToString().Substring(0, 3).Trim()), 3, "0"c, False))
            End If
            ' Report Style
            strbuffer.Append(.qcmbBxReport.SelectedValue)
        End With

        Return strbuffer.ToString()

    End Function


    ''' <summary>
    ''' The message is returned through msgSend. The fields take 2+3+4+4 = 13 characters and the 37
    ''' spaces follow, so the command starts at offset 50, provided that PadLeft, which never
    ''' shortens a value, meets no longer values.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim msgHead As String = "00"
        Dim strUserDistrict As String = UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = UserSite.PadLeft(4, "0"c)
        Dim strCommand As String = "pdr100st.!pjsch.!pact         "
        ' Send is Shared, so it reads the control through the form's PDR100 instance rather than
        ' Me.
        Dim strParms As String = frmReport.PDR100.GetData

        msgSend = msgHead & strUserDistrict & strUserYear & strUserSite & Space(37) & strCommand & strParms

    End Sub

    Public Sub ClearField()

        With Me
            .qcmbBxReport.SelectedValue = "N"
            ' The district is reset only for "pdr100sd", because in "pdr100ld" the combo is
            ' disabled and never leaves its default.
            If frmReport.selTree = "pdr100sd" Then .qcmbDistrict.SelectedIndex = intDistrictDefault
            .qtxtBxRpTitle.Text() = ""
        End With

    End Sub
End Class
