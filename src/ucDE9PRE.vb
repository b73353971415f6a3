' Collects the options for one report request on a user control, fills its fixed-choice and
' district combo boxes when it loads, and turns the current control values into one fixed-width
' request string. Load fills the lists first and only then records the district index that
' ClearField later restores. The shared Send builds a header from the signed-in user's district,
' year and site, adds a transaction code, and then appends what GetData builds. GetData and Send
' read the controls of the instance at frmReport.DE9PRE, so only that instance's values reach the
' message.
Option Strict Off
Option Explicit On
Public Class ucDE9PRE

#Region "Variable declarations"
    Dim source As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""

    ''' <summary>
    ''' Name of the user's own district, captured while the district list is built; it supplies the
    ''' name part whenever the user's district has to be added to the list by hand.
    ''' </summary>
    Private holdLDistrictName As String

    Dim _strCallType As String
    ''' <summary>
    ''' District index chosen at load time; ClearField returns the district combo to this index.
    ''' </summary>
    Dim intDistDef As Integer

#Region "Variable declarations: Drop Down Lists"
    ''' <summary>
    ''' The three tables in this set back the fixed-choice combos; each table is given Key and
    ''' Description columns in LoadHardCodedDropDowns.
    ''' </summary>
    Private _dsDropDownLists As DataSet = New DataSet("DropDownList")
    Private _dtSelectEmp As DataTable = _dsDropDownLists.Tables.Add("Select")
    Private _dtWorkSite As DataTable = _dsDropDownLists.Tables.Add("Work Site")
    Private _dtQuarter As DataTable = _dsDropDownLists.Tables.Add("Quarter")
#End Region

#End Region

#Region "Form Control Procedures"

    ''' <summary>
    ''' The lists must be filled before intDistDef is read, or the saved index would not match the
    ''' finished district list. For the "de9preld" tree the district combo is locked, so the request
    ''' stays on the district that LoadDistrictDropdown selects.
    ''' </summary>
    Private Sub ucBM0210_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdtpControlDate.ClearDate()
        qtxtFiscalYear.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear

        LoadHardCodedDropDowns()
        LoadDistrictDropdown()

        If (frmReport.selTree = "de9preld") Then
            qcmbDistrict.Enabled = False
        End If

        intDistDef = qcmbDistrict.SelectedIndex

    End Sub

#End Region

#Region "Drop Down Lists: Data Loading and Initialisation"

    Private Sub LoadHardCodedDropDowns()

        ' Key is what the combo returns as SelectedValue and what GetData sends as a one-character
        ' field; Description is only what the user sees.
        With _dtSelectEmp
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dr As DataRow = .NewRow()
            dr("Key") = "A"
            dr("Description") = "All"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "N"
            dr("Description") = "By Name"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "S"
            dr("Description") = "By SSN"
            .Rows.Add(dr)

        End With

        With qcmbSelectEmp
            .Clear()
            .DataSource = _dtSelectEmp
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' A failed default selection is ignored so that loading still goes on to the next
            ' list.
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                ' do nothing
            End Try

        End With

        ' The work-site key N, D or T becomes the one-character work-site field in GetData.
        With _dtWorkSite
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dr As DataRow = .NewRow()
            dr("Key") = "N"
            dr("Description") = "No Report"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "D"
            dr("Description") = "Employee Detail"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "T"
            dr("Description") = "Site Totals Only"
            .Rows.Add(dr)

        End With

        With qcmbWorkSite
            .Clear()
            .DataSource = _dtWorkSite
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                ' do nothing
            End Try

        End With

        ' Quarters 1 to 4 are stored as strings because GetData sends the key as a one-character
        ' field.
        With _dtQuarter
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dr As DataRow = .NewRow()
            dr("Key") = "1"
            dr("Description") = "1"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "2"
            dr("Description") = "2"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "3"
            dr("Description") = "3"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "4"
            dr("Description") = "4"
            .Rows.Add(dr)

        End With

        With qcmbQuarter
            .Clear()
            .DataSource = _dtQuarter
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                ' do nothing
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Items are plain strings, with "00 - All Districts" always at index 0. GetData treats a "00"
    ''' code as a request for every district.
    ''' </summary>
    Private Sub LoadDistrictDropdown()

        Dim liststring As String = Nothing
        Dim s As New System.Text.StringBuilder

        With qcmbDistrict
            .Items.Clear()

            .Items.Add("00 - All Districts")

            For Each _district In EntryPoint._DistrictDictionary

                Dim districtNo As String = CType(_district.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).No

                If districtNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    Me.holdLDistrictName = CType(_district.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name
                End If

                ' Only districts for which IsDistrictAllowed returns true are listed, and an
                ' identical text is added only once.
                If IsDistrictAllowed(districtNo) Then
                    liststring = districtNo & " - " & CType(_district.Value, TELTANORSystem.Databases.PERPAY.DISTRICT).Name
                    If Not .Items.Contains(liststring) Then
                        .Items.Add(liststring)
                    End If
                End If
            Next

            ' If no district was added, only the "All" entry is left, so the user's own district
            ' is added. For example, user district "12" with name X gives the items "00 - All
            ' Districts" and "12 - X". If the user's district is not in the dictionary, the name
            ' part is empty.
            If .Items.Count = 1 Then
                .Items.Add(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If

            Dim IndexLocaFound As Integer = -1
            ' Exit Sub ends the method as soon as a match is selected, so IndexLocaFound stays
            ' below zero only when no item matched.
            If (frmReport.selTree = "de9preld") Then
                ' user's default district is selected
                For i As Integer = 0 To .Items.Count - 1

                    ' Items are written as "NN - Name"; this match reads the code up to " - ", and
                    ' GetData reads the first two characters as the district number.
                    If CStr(.Items.Item(i)).StartsWith(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = i
                        IndexLocaFound = i
                        Exit Sub
                    End If

                Next


                ' The user's district item is appended at the end of the list, so the second
                ' search always finds at least that item and selects it.
                If IndexLocaFound < 0 Then
                    ' user's district NO is for some reason not in list; re-add it.
                    .Items.Add(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - " & holdLDistrictName)

                    For i As Integer = 0 To .Items.Count - 1

                        If CStr(.Items.Item(i)).StartsWith(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                            .SelectedIndex = i
                            IndexLocaFound = i
                            Exit Sub
                        End If

                    Next

                End If

            Else
                ' Outside that tree the default is "All Districts".
                .SelectedIndex = 0
            End If
        End With
    End Sub

#End Region

#Region "Buttons Click"

    ''' <summary>
    ''' The first six characters of selTree are passed on, so selTree must be at least six
    ''' characters long, or Substring throws.
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SelectionScreen As frmMasterFileSelect = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        SelectionScreen._frmReport = frmReport
        SelectionScreen.Show()
    End Sub

#End Region

    ''' <summary>
    ''' Header layout: "00", the district zero-padded to 3, the year and the site zero-padded to 4
    ''' each, then 37 spaces and the transaction code. For example, district "7" becomes "007".
    ''' PadLeft never shortens a longer value, so a longer value shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim CI As Integer
        Dim AgencyCode As String = "00"
        Dim DistrictNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim YearNumber As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim SiteNumber As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim TransactionCode As String = "de9prest.!pjsch.!pact         "
        Dim Trailer As String = ""
        Dim TempString As String

        For CI = 1 To 37
            Trailer = Trailer & " "
        Next

        ' Build and send message 
        TempString = frmReport.DE9PRE.GetData

        msgSend = AgencyCode & DistrictNo & YearNumber & SiteNumber & Trailer & TransactionCode & TempString
    End Sub

    ''' <summary>
    ''' Fields are appended in this order, with the width passed to GetFixedLengthString: district
    ''' 2, title 30, quarter 1, calendar year 2, pay code 2, employee selection 1, name from 20,
    ''' name to 20, five SSNs of 9 each, tax year 2, district flag 1, work site 1, fiscal year 2,
    ''' control date 10.
    ''' </summary>
    Private Function GetData() As String
        Dim s As New System.Text.StringBuilder(4000)

        With s
            ' Only the first two characters of the selected item are read. "00 - All Districts"
            ' sends the user's own district code, while "12 - X" sends "12". A district item must
            ' be selected, or SelectedItem.ToString fails.
            If frmReport.DE9PRE.qcmbDistrict.SelectedItem.ToString.Substring(0, 2).Trim = "00" Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, 2, " "c, True))
            Else
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            End If

            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qcmbQuarter.SelectedValue.ToString, 1, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtCalendarYear.Text.ToString, 2, "0"c, False))

            ' Only the first element of the array returned by GetValues is sent, as the
            ' two-character pay-code field.
            Dim saHoldPays(10) As String

            ' pay detail - starts
            saHoldPays = frmReport.DE9PRE.UcMFPayCode1.GetValues(True)

            s.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(saHoldPays(0).ToString, 2, " "c, True))

            ' pay detail - ends
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qcmbSelectEmp.SelectedValue.ToString, 1, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtBoxNameFrom.Text.ToString, 20, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtBoxNameTo.Text.ToString, 20, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.mskSSN1.Text, 9, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.mskSSN2.Text, 9, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.mskSSN3.Text, 9, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.mskSSN4.Text, 9, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.mskSSN5.Text, 9, " "c, True))

            ' A blank tax year is sent as two spaces instead of going through the zero-filling
            ' formatter.
            If frmReport.DE9PRE.qtxtTaxYear.Text.Trim = "" Then
                .Append(Space(2))
            Else
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtTaxYear.Text.ToString, 2, "0"c, False))
            End If

            ' The same "00" test as the first field, so the flag agrees with the district sent: Y
            ' for all districts, L for a single district.
            If frmReport.DE9PRE.qcmbDistrict.SelectedItem.ToString.Substring(0, 2).Trim = "00" Then
                .Append("Y")
            Else
                .Append("L")
            End If
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qcmbWorkSite.SelectedValue.ToString, 1, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qtxtFiscalYear.Text.ToString, 2, "0"c, False))
            ' For example, 5 March 2024 is formatted as "03052024", which is eight characters
            ' placed in a field of width 10.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DE9PRE.qdtpControlDate.DateOnScreen.ToString("MMddyyyy"), 10, " "c, True))
        End With

        Return s.ToString
    End Function

    ''' <summary>
    ''' Builds a yyyyMMdd string with month and day zero-padded, for example 2024-03-05 gives
    ''' "20240305". The date 1/1/1900 is treated as no date and gives eight spaces.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim EmpDate As String = ""

        If myDate = #1/1/1900# Then
            EmpDate = "        "
        Else
            EmpDate = EmpDate & myDate.Year.ToString
            If myDate.Month.ToString.Length < 2 Then
                EmpDate = EmpDate & "0" & myDate.Month.ToString
            Else
                EmpDate = EmpDate & myDate.Month.ToString
            End If
            If myDate.Day.ToString.Length < 2 Then
                EmpDate = EmpDate & "0" & myDate.Day.ToString
            Else
                EmpDate = EmpDate & myDate.Day.ToString
            End If
        End If
        Return EmpDate
    End Function

    Private Sub txtRange_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtCalendarYear.KeyPress, qtxtFiscalYear.KeyPress
        ' Only digits and backspace (code 8) are let through; setting KeyChar to ChrW(0) drops any
        ' other key.
        If Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to its state just after load. In the "de9preld" tree this means the user's
    ''' district, and the fiscal year goes back to the user's year instead of being left blank.
    ''' </summary>
    Public Sub ClearField()
        qcmbDistrict.SelectedIndex = intDistDef
        qtxtBxRpTitle.Text = ""
        qcmbQuarter.SelectedIndex = 0
        qtxtCalendarYear.Text = ""
        UcMFPayCode1.ClearField()
        qcmbSelectEmp.SelectedIndex = 0
        qtxtBoxNameFrom.Text = ""
        qtxtBoxNameTo.Text = ""
        mskSSN1.Text = ""
        mskSSN2.Text = ""
        mskSSN3.Text = ""
        mskSSN4.Text = ""
        mskSSN5.Text = ""
        qtxtTaxYear.Text = ""
        qcmbWorkSite.SelectedIndex = 0
        qtxtFiscalYear.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
        qdtpControlDate.ClearDate()
    End Sub
End Class
