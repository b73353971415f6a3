Option Explicit On

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Public Class ucPYCFTD


    Private holdLDistrictName As String
    ' The district selected on load, which ClearField restores.
    Private holdDistIndex As Integer

    ''' Flag to check if we are still sending a request to the RX environment
    Private _IsSearching As Boolean = False
    ''' Flag to check if we are still processing returned file from the RX environment
    Private _IsProcessing As Boolean = False


    ''' <summary>
    ''' Datatable for report type dropdown.
    ''' </summary>
    Private _dtReportType As New DataTable
    ''' <summary>
    ''' String of user security
    ''' </summary>
    Private _UserSec As String


    Private Sub ucBM0220_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        ' Changed to not take in data from master file
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        holdDistIndex = qcmbDistrict.SelectedIndex

        ' This must run after LoadHardCodedDropDowns, because it selects "R" in the bound list.
        ProcessUsersec()
    End Sub

    Private Sub ProcessUsersec()
        Try
            ' A missing key or any lookup error leaves access restricted ("0").
            _UserSec = _SecuritySettings.Item("PYCFTD").ToString
        Catch ex As Exception
            _UserSec = "0"

        End Try

        If Trim(_UserSec) = "" Then
            _UserSec = "0"
        End If

        ' Set default to report only
        qcmbBxReport.SelectedValue = "R"

        ' Only a first character of "1" unlocks the mode dropdown. Otherwise it stays locked on
        ' "R", which is selected just above.
        Dim sec1 As String
        ' Get security setting for first char
        sec1 = Mid(_UserSec, 1, 1)
        ' 0 - restricted, 1 - access allowed
        If sec1 = "1" Then
            qcmbBxReport.Enabled = True
        Else
            qcmbBxReport.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Populate dropdowns that have hardcoded values.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadHardCodedDropDowns()
        With _dtReportType
            'Create 'Key' and 'Value' columns
            .Clear()
            ' Clear drops rows only, so a second call would throw when adding the same column
            ' names. Call this once per instance.
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            'Add hardcoded rows into datatable
            Dim rwConditionType As DataRow
            rwConditionType = .NewRow
            rwConditionType.Item("Key") = "R"
            rwConditionType.Item("Description") = "Report Only"

            .Rows.Add(rwConditionType)

            'Add hardcoded rows into datatable
            rwConditionType = .NewRow
            rwConditionType.Item("Key") = "U"
            rwConditionType.Item("Description") = "Report and Update"

            .Rows.Add(rwConditionType)

        End With

        'Map datatable to dropdown
        qcmbBxReport.DataSource = _dtReportType
        'Specify the valuemember property of the combobox
        qcmbBxReport.ValueMember = "Key"
        'Specify the displaymember property of the combobox
        qcmbBxReport.DisplayMember = "Description"

        ' Set defaults for pycftd on load
        qcmbBxReport.SelectedValue = "R"


    End Sub


    Private Sub LoadDistrictDropdown()
        Dim ditem As String = Nothing
        Dim ditems As New Text.StringBuilder
        Dim allItemAdded As Boolean = False
        Dim idx As Integer, userDIIndex As Integer


        With qcmbDistrict
            .Items.Clear()

            For Each drow As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Dim districtNo As String = CType(drow.Value, DISTRICT).No
                Select Case districtNo
                    Case TELTANORClass.UserDiNo
                        holdLDistrictName = CType(drow.Value, DISTRICT).Name
                End Select

                If modGlobal.IsDistrictAllowed(districtNo) Then
                    ditem = districtNo & " - " & CType(drow.Value, DISTRICT).Name
                    If Not .Items.Contains(ditem) Then
                        If districtNo = "00" Then allItemAdded = True
                        .Items.Add(ditem)
                    End If
                End If


            Next
            If .Items.Count = 0 Then
                ' With no allowed districts, fall back to the user's own district, named from the
                ' loop above. The name is empty if that district was not in the dictionary.
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If


            ' "00" is added unless the dictionary already supplied it and the user was allowed it.
            If allItemAdded = False Then
                ditem = "00 - All Districts"
                .Items.Add(ditem)
            End If

            userDIIndex = -1
            For idx = 0 To .Items.Count - 1
                ' Matching uses the first two characters of each item, so district numbers must
                ' stay two characters long. The list is Sorted, so the index is found by scanning
                ' rather than taken from Add.
                Select Case CType((.Items(idx)), String).Substring(0, 2)
                    Case TELTANORClass.UserDiNo
                        .SelectedIndex = idx
                        userDIIndex = idx
                        Exit Sub
                End Select
            Next
            ' The user's district was filtered out, so add it so it can still be preselected.
            If userDIIndex < 0 Then
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                For idx = 0 To .Items.Count - 1
                    Select Case CType((.Items(idx)), String).Substring(0, 2)
                        Case TELTANORClass.UserDiNo
                            .SelectedIndex = idx
                            userDIIndex = idx
                            Exit Sub
                    End Select
                Next

            End If

        End With
    End Sub

    ''' <summary>
    ''' Returns date in MMDDCCYY form.
    ''' </summary>
    ''' <param name="myDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        ' Month and day are padded to two digits, and the year is appended as is. For example,
        ' month 3 and day 7 give "0307" before the year.
        Dim PostedDate As String = ""

        If myDate.Month.ToString.Length < 2 Then
            PostedDate += "0" & myDate.Month.ToString
        Else
            PostedDate += myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            PostedDate += "0" & myDate.Day.ToString
        Else
            PostedDate += myDate.Day.ToString
        End If

        PostedDate += myDate.Year.ToString

        Return PostedDate
    End Function

    ''' <summary>
    ''' Builds the 52-character filter: title 30, district 2 (the first two characters of the "NN -
    ''' Name" item), from date 8, 2 spaces, to date 8, 2 spaces, mode key R or U, then Y or N for
    ''' terminated employees. Values are read from frmReport.PYCFTD, not from this instance.
    ''' </summary>
    Private Function GetData() As String
        Dim data = New System.Text.StringBuilder(4000)

        data.Append(CoreRoutines.GetFixedLengthString(frmReport.PYCFTD.qtxtBxRpTitle.Text, 30, " "c, True))

        ' Adjusted to use the selected district from dropdown
        data.Append(CoreRoutines.GetFixedLengthString(frmReport.PYCFTD.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))

        ' Adjusting to use short date
        data.Append(CoreRoutines.GetFixedLengthString(Trim(getMMDDCCYYStringFromDate(frmReport.PYCFTD.qdateDateFrom.DateOnScreen)), 8, "0"c, True))
        data.Append(Space(2))
        data.Append(CoreRoutines.GetFixedLengthString(Trim(getMMDDCCYYStringFromDate(frmReport.PYCFTD.qdateDateTo.DateOnScreen)), 8, "0"c, True))
        data.Append(Space(2))
        data.Append(frmReport.PYCFTD.qcmbBxReport.SelectedValue)

        data.Append(IIf(frmReport.PYCFTD.qchckBxTerm.Checked, "Y", "N"))

        Return data.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim returnVal As String = "00"
        Dim districtCode As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim sysCode As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim siteCode As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim procName As String = "pycftdst.!pjsch.!pact         "
        Dim filter As String = frmReport.PYCFTD.GetData

        ' The header before the process name is 50 characters: "00", district 3, year 4, site 4,
        ' then 37 spaces. PadLeft only pads and never truncates, so a longer value would shift
        ' every later field.
        msgSend = returnVal & districtCode & sysCode & siteCode & Space(37) & procName & filter
    End Sub

    Public Sub ClearField()

        qcmbDistrict.SelectedIndex = holdDistIndex
        qchckBxTerm.Checked = False
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qcmbBxReport.SelectedValue = "R"
        qtxtBxRpTitle.Text = ""

    End Sub
End Class
