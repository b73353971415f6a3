' Collects the parameters for one report (title, district, absence reason and a date range) and
' turns them into a fixed-width request string. On load, the district combo is filled from the
' district dictionary, filtered by the user's security flags, and preselected to the user's own
' district. Clicking the absence reason button opens a lookup form, and its reply comes back
' through the ReturnData event. Send builds the header, then calls GetData, which reads the
' controls of frmReport.CVRP20 rather than the instance it is called on.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports System.Data

Public Class ucCVRP20



    '{UCCVRP20,70,1,CVRP20ST.!PJSCH.!PACT,RC,TB,FD,TB,FD,A30,N3,A2,D8,D8}

#Region "Variables/Constants"

    Private _dsDropDownLists As DataSet = New DataSet("DropDownList")
    Private _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    ''' <summary>
    ''' Declared WithEvents so that ReturnData is handled below; each button click assigns a new
    ''' lookup form to this field.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2
    ''' <summary>
    ''' Set just before a lookup is shown, so that ReturnData knows which field to fill.
    ''' </summary>
    Private _LookupType As String = ""
    'Security
    Private _usersecChgDis As String = ""


#End Region


    Private Sub ucABT600_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnAR.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        LoadHardCodedDropDowns()

        dtpDateFrom.ClearDate() : dtpDateTo.ClearDate()

    End Sub


    Private Sub btnAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAR.Click

        Try

            Dim holdValues(0) As String

            holdValues(0) = txtAbsenceReason.Text.ToString()

            _LookupType = "AR"

            ' Mid takes characters 2 and 3 of the displayed district, so "012 - North" passes
            ' "12".
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.AbsenceReason, 1, holdValues, Mid(cboDistrict.Text.ToString, 2, 2))

            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData

        Try
            Select Case _LookupType
                Case "AR"
                    txtAbsenceReason.Text = holdValues(0)
            End Select
        Catch ex As Exception

        End Try

    End Sub

#Region "Combo Boxes"

    Private Sub LoadHardCodedDropDowns()

        ' The CHGDI setting holds one character per district number, and a "Y" at position n
        ' allows district n.
        _usersecChgDis = EntryPoint._SecuritySettings.Item("CHGDI").ToString

        Dim dr As DataRow
        Dim strHold(100) As String
        Dim i As Integer = 0

        Dim ditypeKey As String = ""
        Dim ditypeDescription As String = ""

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary


            ditypeKey = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No
            ditypeDescription = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name

            ' For district 5 with flags "NNNNY", Substring(4,1) is "Y", so the district is added.
            ' When the flags are blank, only the user's own district is stored, in slot 0, and i
            ' does not advance.
            If CInt(ditypeKey) > 0 Then
                If _usersecChgDis.Trim <> "" Then
                    If _usersecChgDis.Substring(CInt(ditypeKey) - 1, 1) = "Y" Then
                        strHold(i) = ditypeKey & " - " & ditypeDescription : i += 1
                    End If
                ElseIf ditypeKey = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    strHold(0) = ditypeKey & " - " & ditypeDescription
                End If
            End If

        Next
        ' Sorting orders the entries by their leading key text; the unused Nothing slots are
        ' skipped by the loop below.
        Array.Sort(strHold)

        With _dtReportType
            .Clear()

            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            For i = 0 To strHold.Length - 1
                If Not strHold(i) Is Nothing Then
                    dr = .NewRow()
                    ' The key is the first three characters of the entry, so "012 - North" gives
                    ' "012".
                    dr.Item("Key") = Mid(strHold(i), 1, 3)
                    dr.Item("Description") = strHold(i)
                    .Rows.Add(dr)
                End If
            Next
        End With

        With cboDistrict
            .Clear()
            .DataSource = _dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                ' The user's district is padded to three digits to match the key column; if no row
                ' matches, the exception is ignored.
                .SelectedValue = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
            Catch ex As Exception
            End Try

        End With

    End Sub

#End Region


    ''' <summary>
    ''' The message is returned through msgSend: "00", a 3-digit district, a 4-digit year, a 4-digit
    ''' site, 37 spaces, the space-padded report code, then the report data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' build message

        Dim prefix As String = "00"
        Dim DiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim YearNo As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim sitecode As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim reportcode As String = "cvrp20st.!pjsch.!pact         "
        Dim s As String = ""

        For i = 1 To 37
            s = s & " "
        Next

        Dim data As String = frmReport.CVRP20.GetData

        msgSend = prefix & DiNo & YearNo & sitecode & s & reportcode & data

    End Sub

    ''' <summary>
    ''' Produces a 55-character block: a 30-character title, a 3-character district padded with
    ''' zeros, a 2-character reason, and two 10-character MM/DD/YYYY dates.
    ''' </summary>
    Private Function GetData() As String


        Dim RepData As New StringBuilder(4000)

        'REPORT TITLE
        RepData.Append(CoreRoutines.GetFixedLengthString(frmReport.CVRP20.txtReportTitle.Text.ToString, 30, " "c, True))

        ' DISTRICT
        RepData.Append(CoreRoutines.GetFixedLengthString(Convert.ToString(frmReport.CVRP20.cboDistrict.SelectedValue), 3, "0"c, False))

        'ABSENCE REASON
        RepData.Append(CoreRoutines.GetFixedLengthString(frmReport.CVRP20.txtAbsenceReason.Text.ToString, 2, " "c, True))

        'START DATE RANGE
        RepData.Append(CoreRoutines.GetFixedLengthString(modGlobal.getMMDDYYYYDateFromDate(frmReport.CVRP20.dtpDateFrom.DateOnScreen), 10, " "c, True))

        'END DATE RANGE
        RepData.Append(CoreRoutines.GetFixedLengthString(modGlobal.getMMDDYYYYDateFromDate(frmReport.CVRP20.dtpDateTo.DateOnScreen), 10, " "c, True))


        Return RepData.ToString

    End Function

    ''' <summary>
    ''' Restores the same defaults set on load, including reselecting the user's own district.
    ''' </summary>
    Public Sub ClearField()
        txtReportTitle.Clear()

        Try
            cboDistrict.SelectedValue = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Catch ex As Exception
        End Try

        txtAbsenceReason.Clear()
        dtpDateFrom.ClearDate() : dtpDateTo.ClearDate()

    End Sub

End Class
