' Builds a fixed-width request string from a user control holding a district picker, an update
' choice, a title, start and end dates and twenty leave-group text boxes. On load the control
' fills both drop-downs, selecting "N" and the user's own district, and keeps that district's
' index so ClearField can return to it. The leave-group boxes can be filled in bulk by a master
' file lookup form whose ReturnData event writes twenty values back. Send puts a header built from
' the user's district, year and site in front of the fields that GetData reads from the
' frmReport.ABT990 instance.
Imports TELTANORSystem

Public Class ucABT990
    Inherits System.Windows.Forms.UserControl
    Friend retrieve As String = ""
    ''' <summary>
    ''' Name of the user's own district, captured while listing districts and reused when that
    ''' district's entry has to be appended.
    ''' </summary>
    Private holdLDistrictName As String
    ''' <summary>
    ''' Index of the user's district in qcmbDistrict, set at load and restored by ClearField.
    ''' </summary>
    Private holdDistIndex As Integer

    'Master File Lookup Variables
    Private _LookupType As String = ""
    ''' <summary>
    ''' Declared WithEvents so that each new lookup form assigned here is wired to
    ''' MasterFileLookup_ReturnData.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2

    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Holds the Key and Description rows bound to qcmbUpdate; its Key values become the
    ''' one-character update flag in GetData.
    ''' </summary>
    Private _dtUpdate As DataTable = _dsDropDownLists.Tables.Add("Update")

    Private Sub ucABT990_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Master File Lookup button
        qbttnLvGp.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        qdateStart.ClearDate()
        qdateEnd.ClearDate()

    End Sub

    Private Sub LoadHardCodedDropDowns()
        With _dtUpdate
            .Clear()
            ' The columns are added on each call, so this expects to run once per instance, as
            ' Load does.
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim dr As DataRow

            dr = .NewRow()
            dr("Key") = "Y"
            dr("Description") = "Yes"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Key") = "N"
            dr("Description") = "No"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Key") = "X"
            dr("Description") = "Create balancing transaction"
            .Rows.Add(dr)
        End With

        With qcmbUpdate
            .Clear()
            .DataSource = _dtUpdate
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' This selects "N" on load, and ClearField goes back to it.
                .SelectedIndex = 1
            Catch ex As Exception
            End Try
        End With
    End Sub

    Private Sub LoadDistrictDropdown()
        Dim holdMessage As String = Nothing
        Dim sb As New System.Text.StringBuilder

        With qcmbDistrict
            .Items.Clear()
            'Add the ALL Districts option
            holdMessage = "      All Districts"
            .Items.Add(holdMessage)

            ' Each district is listed if modGlobal allows it or if it is the user's own; duplicate
            ' text is skipped.
            For Each retriever As Generic.KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim districtNo As String = CType(retriever.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No
                Select Case districtNo
                    Case TELTANORNetBase.TELTANORClass.UserDiNo
                        holdLDistrictName = CType(retriever.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name
                End Select
                If Not modGlobal.IsDistrictAllowed(districtNo) And districtNo <> TELTANORNetBase.TELTANORClass.UserDiNo Then
                    Continue For
                Else
                    holdMessage = districtNo + " - " + CType(retriever.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name
                    If Not .Items.Contains(holdMessage) Then
                        .Items.Add(holdMessage)
                    End If
                End If
            Next

            If .Items.Count() = 0 Then
                .Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo + " - " + holdLDistrictName)
            End If

            .SelectedIndex = 0

            'Set district from current one
            'Look for current district in set
            Dim found As Integer = -1

            ' Example: with UserDiNo "12" and items "      All Districts", "10 - A", "12 - B",
            ' index 2 is selected and saved.
            For index3 As Integer = 0 To .Items.Count() - 1
                ' This matches the code before the " - " separator of each entry against UserDiNo.
                If CStr(.Items(index3)).StartsWith(TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = index3
                    found = index3
                    holdDistIndex = index3
                    Exit For
                End If
            Next
            ' The user's district may have no entry when the dictionary holds no matching
            ' district, so one is built from the saved name and searched for again.
            If found < 0 Then
                .Items.Add(TELTANORNetBase.TELTANORClass.UserDiNo + " - " + holdLDistrictName)
                For index4 As Integer = 0 To .Items.Count() - 1
                    If CStr(.Items(index4)).StartsWith(TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = index4
                        found = index4
                        holdDistIndex = index4
                        Exit For
                    End If
                Next
            End If
        End With

    End Sub

    Private Sub qbttnLvGp_Click(sender As Object, e As EventArgs) Handles qbttnLvGp.Click
        Try
            ' Passes info to Master File Lookup Routine
            Dim idx As Integer = 0
            Dim ctrl As TELTANORSystem.GUI.Controls.TELTANORTextBox
            Dim ctrlName As String
            ' Holds box 1 at index 0 through box 20 at index 19, the same order ReturnData writes
            ' back.
            Dim LookupArray(19) As String

            For idx = 1 To 20
                ctrlName = "qtxtLeaveGrp" + idx.ToString
                ctrl = Controls(ctrlName)
                LookupArray(idx - 1) = ctrl.Text.ToString
            Next

            ' Tells ReturnData which controls the returned values belong to.
            _LookupType = "LG"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.LeaveGroup, 20, LookupArray, "")
            MasterFileLookup.Show()

        Catch ex As Exception
#If Debug Then
            MessageBox.Show(ex.ToString)
#End If
        End Try
    End Sub
    Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData
        Try
            Select Case _LookupType
                Case "LG"
                    Dim ctrl As TELTANORSystem.GUI.Controls.TELTANORTextBox
                    Dim ctrlName As String

                    ' The form must return at least twenty values; a shorter array throws here,
                    ' and the exception is swallowed.
                    For idx = 1 To 20
                        ctrlName = "qtxtLeaveGrp" + idx.ToString
                        ctrl = Controls(ctrlName)
                        ctrl.Text = holdValues(idx - 1)
                    Next
            End Select

        Catch ex As Exception
#If Debug Then
            MessageBox.Show(ex.ToString)
#End If
        End Try
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim facility As String '2 char
        Dim sitecode As String '4 char
        Dim di As String '3 char
        Dim year As String  '4 char
        Dim filler As String '37 char
        Dim subfunction As String

        'set all variables
        facility = "00"

        ' PadLeft only lengthens, so a value longer than the width widens the header and shifts
        ' everything after it.
        di = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        year = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        sitecode = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        filler = ""
        For count As Integer = 1 To 37
            filler += " "
        Next

        subfunction = "abt990st.!pjsch.!pact         "

        ' The order is facility, district, year, site, 37 spaces, then the subfunction text,
        ' followed by the GetData fields.
        msgSend = facility + di + year + sitecode + filler + subfunction + _
                  frmReport.ABT990.GetData()

    End Sub

    Private Function GetData() As String
        'LEAVE GROUP 1:20

        Dim field(19) As String
        Dim idx As Integer = -1
        Dim ctrlName As String
        Dim ctrl As TELTANORSystem.GUI.Controls.TELTANORTextBox
        For count As Integer = 1 To 20
            ctrlName = "qtxtLeaveGrp" + count.ToString
            ctrl = Controls(ctrlName)
            ' Blank boxes are skipped, so filled boxes are packed to the front. Example: box 1
            ' blank, box 2 "5", box 3 "ab" gives field(0) from "5" and field(1) from "AB".
            If ctrl.Text.Trim() <> "" Then
                idx += 1

                ' Numeric codes are padded with '0' and other codes are upper-cased and padded
                ' with spaces, each to two characters.
                If IsNumeric(ctrl.Text.ToString.Trim) Then
                    field(idx) = TELTANORNetBase.CoreRoutines.GetFixedLengthString(ctrl.Text.ToString.Trim, 2, "0"c, False)
                Else
                    field(idx) = TELTANORNetBase.CoreRoutines.GetFixedLengthString(ctrl.Text.ToString.Trim.ToUpper, 2, " "c, True)
                End If

            End If
        Next

        Dim build As New System.Text.StringBuilder(4000)

        With frmReport.ABT990
            ' The QDBI server takes a three-character district code from the first three
            ' characters of the selected item, trimmed and zero-padded; other servers take the
            ' first two characters as they are.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 3).Trim, 3, "0"c, False))
            Else
                build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, False))
            End If
            ' Only the first packed leave group goes here, ahead of the update flag, title and
            ' dates; groups two to twenty follow the end date.
            build.Append(If(field(0), "  ")) 'leave grp 1

            build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbUpdate.SelectedValue.ToString, 1, " "c, True))
            build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
            build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(modGlobal.getMMDDCCYYStringFromDate(.qdateStart.DateOnScreen), 8, " "c, True))
            build.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(modGlobal.getMMDDCCYYStringFromDate(.qdateEnd.DateOnScreen), 8, " "c, True))

            ' An unfilled slot still takes two spaces, so the group block always uses 19
            ' two-character positions.
            For i = 1 To 19
                If IsNothing(field(i)) Then
                    build.Append("  ")
                Else
                    build.Append(field(i))
                End If
            Next
        End With

        Return build.ToString
    End Function

    Public Sub ClearField()
        qdateStart.ClearDate()
        qdateEnd.ClearDate()
        For idx = 1 To 20
            Dim ctrlName As String = "qtxtLeaveGrp" + idx.ToString
            DirectCast(Controls(ctrlName), TELTANORSystem.GUI.Controls.TELTANORTextBox).Clear()
        Next
        qtxtBxRpTitle.Clear()
        ' Index 1 is the "N" row added by LoadHardCodedDropDowns.
        qcmbUpdate.SelectedIndex = 1
        qcmbDistrict.SelectedIndex = holdDistIndex
    End Sub

End Class
