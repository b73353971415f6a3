' Collects parameters for a report request and turns them into one fixed-width string. On load,
' three code-and-description tables fill the selection, work-site and quarter combos, and the
' district combo is filled with "NN - Name" entries. The shared Send builds a padded header and
' appends the field string from GetData. GetData reads every control through frmReport.DE6SUB
' rather than Me, so that instance must be loaded and filled before Send runs. ClearField puts the
' controls back to their defaults, including the district index recorded at load.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases

Imports RalviDor.modGlobal

Public Class ucDE6SUB

#Region "Declarations"

    'Flags the current action
    Private source As String

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""

    'Hold Names
    Private holdLDistrictName As String

    'Holds a default DistrictSelection
    Private holdDefaultDistrict As Integer

    'Hold the Call Type
    Private _strCallType As String

    ''' <summary>
    ''' One DataSet holds the three lookup tables, and each table is bound as the DataSource of one
    ''' combo.
    ''' </summary>
    Private _dsDropDownLists As DataSet = New DataSet("DropDownList")
    Private _dtSelectEmp As DataTable = _dsDropDownLists.Tables.Add("Select")
    Private _dtWorkSite As DataTable = _dsDropDownLists.Tables.Add("Work Site")
    Private _dtQuarter As DataTable = _dsDropDownLists.Tables.Add("Quarter")

#End Region

#Region "Form Events"
    ''' <summary>
    ''' Order matters: the district list must exist before the "de6preld" lock and before
    ''' holdDefaultDistrict is recorded.
    ''' </summary>
    Private Sub ucBM0210_Load(ByVal sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Call Some Defaults
        qdtpControlDate.ClearDate()
        ' Defaults to the user's year, and ClearField sets the same value again.
        qtxtFiscalYear.Text = TELTANORClass.UserYear
        'pay code lookup
        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()

        LoadHardCodedDropDowns()

        'Must be called before the Tran Set
        LoadDistrictDropdown()


        ' In this mode LoadDistrictDropdown has already selected the user's own district, so
        ' disabling the combo keeps the request limited to it.
        If frmReport.selTree = "de6preld" Then
            qcmbDistrict.Enabled = False
        End If

        ' Recorded after the selection is made, so it is the user's district index in "de6preld"
        ' mode and 0 otherwise, and ClearField restores it.
        holdDefaultDistrict = qcmbDistrict.SelectedIndex
    End Sub

#End Region

#Region "Form Methods"
    ''' <summary>
    ''' Each table has a Key column bound as ValueMember and a Description column shown to the user,
    ''' so GetData sends the key, e.g. "S" when "By SSN" is chosen.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        ''This is used to load the dropdowns that are hard into properties either in the  most current software or the currents software

        '   **************** select_by
        With _dtSelectEmp
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim row As DataRow

            row = .NewRow()
            row("Key") = "A"
            row("Description") = "All"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "N"
            row("Description") = "By Name"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "S"
            row("Description") = "By SSN"
            .Rows.Add(row)
        End With

        With qcmbSelectEmp
            .Clear()
            .DataSource = _dtSelectEmp
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any exception from selecting the first row is swallowed and leaves the combo's
            ' selection as it was.
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        '    *************** Work Site
        With _dtWorkSite
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim row As DataRow

            row = .NewRow()
            row("Key") = "N"
            row("Description") = "No Report"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "D"
            row("Description") = "Employee Detail"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "T"
            row("Description") = "Site Totals Only"
            .Rows.Add(row)
        End With

        With qcmbWorkSite
            .Clear()
            .DataSource = _dtWorkSite
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        '   *********************   Quarter

        With _dtQuarter
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim row As DataRow

            row = .NewRow()
            ' Key and description are the same digit, so SelectedValue is "1" to "4" and fits
            ' GetData's one-character quarter field.
            row("Key") = "1"
            row("Description") = "1"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "2"
            row("Description") = "2"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "3"
            row("Description") = "3"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "4"
            row("Description") = "4"
            .Rows.Add(row)
        End With

        With qcmbQuarter
            .Clear()
            .DataSource = _dtQuarter
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Items are strings whose first two characters are the district number, and GetData depends on
    ''' that through Substring(0, 2). "00 - All Districts" is always item 0.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim title As String = Nothing
        Dim exceptionDistrictCodes As New System.Text.StringBuilder
        With qcmbDistrict
            .Items.Clear()
            .Items.Add("00 - All Districts")
            For Each districtEntries As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim noKey As String = CType(districtEntries.Value, PERPAY.DISTRICT).No
                ' The user's district name is captured even when that district is not allowed, so
                ' it can be used for the fallback entries added below.
                If noKey = TELTANORClass.UserDiNo Then
                    holdLDistrictName = CType(districtEntries.Value, PERPAY.DISTRICT).Name
                End If

                ' Only districts passing IsDistrictAllowed get an entry, and the Contains check
                ' keeps a repeated title from being listed twice.
                If IsDistrictAllowed(noKey) Then
                    title = noKey & " - " & CType(districtEntries.Value, PERPAY.DISTRICT).Name
                    If Not .Items.Contains(title) Then
                        .Items.Add(title)
                    End If
                End If
            Next
            ' If no district passed the check, only "All Districts" would remain, so the user's
            ' own district is added as the one specific choice.
            If .Items.Count = 1 Then .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)

            Dim lnIndex As Integer
            lnIndex = -1


            ' The first item starting with the user's number plus " - " is selected, using an
            ' ordinal comparison, and Exit Sub ends the whole method. For user district "07", an
            ' item "07 - X" matches.
            If frmReport.selTree = "de6preld" Then

                For i = 0 To .Items.Count - 1
                    If CType(.Items(i), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = i
                        lnIndex = i
                        Exit Sub
                    End If
                Next

                ' Reached only when no item matched. The user's district is appended and the
                ' search repeated, which then finds the new entry.
                If lnIndex < 0 Then
                    .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                    For i = 0 To .Items.Count - 1
                        If CType(.Items(i), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                            .SelectedIndex = i
                            lnIndex = i
                            Exit Sub
                        End If
                    Next

                End If
            Else
                ' Every other mode starts on "00 - All Districts".
                .SelectedIndex = 0
            End If

        End With
    End Sub
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        ' Passes the first six characters of selTree, e.g. "de6pre" for "de6preld". Substring
        ' throws if selTree is shorter than six characters.
        Dim myForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        myForm._frmReport = frmReport
        myForm.Show()

    End Sub

#End Region

#Region "Method to send variables"
    ''' <summary>
    ''' The header is "00", the district padded to 3 characters, the year padded to 4, the site
    ''' padded to 4, 37 spaces and the program id literal, followed by GetData's fields. PadLeft
    ''' only widens, e.g. "7" becomes "007", so a longer value would shift every later position.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim lsCallAction = "00"
        Dim lsDataDisk = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim lsStartYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim lsStartSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim lsProgId = "de6prest.!pjsch.!pact         "

        Dim blanks As String = ""
        For i = 1 To 37
            blanks += " "
        Next

        Dim msgComplete As String = frmReport.DE6SUB.GetData
        msgSend = lsCallAction & lsDataDisk & lsStartYear & lsStartSite & blanks & lsProgId & msgComplete


    End Sub
#End Region

#Region "Build String"
    'Build a string containing the form data for passing
    Private Function GetData() As String
        Dim args As New System.Text.StringBuilder(4000)
        With args
            ' The "All Districts" item yields "00". Otherwise the item's first two characters are
            ' sent.
            If frmReport.DE6SUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2).Trim = "00" Then
                .Append("00")
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))

            End If

            ' Field widths in order: district 2, title 30, quarter 1, calendar year 2, pay code 2,
            ' selection 1, name range 20 and 20, five SSNs at 9 each, tax year 2, scope flag 1,
            ' work site 1, fiscal year 2, control date 10, a total of 139 characters.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qcmbQuarter.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtCalendarYear.Text.ToString, 2, "0"c, False))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtBoxPayCode1.Text.ToString, 2, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qcmbSelectEmp.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtBoxNameFrom.Text.ToString, 20, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtBoxNameTo.Text.ToString, 20, " "c, True))

            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.mskSSN1.Text, 9, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.mskSSN2.Text, 9, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.mskSSN3.Text, 9, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.mskSSN4.Text, 9, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.mskSSN5.Text, 9, " "c, True))

            ' A blank tax year is sent as two spaces and is not padded with "0" like the other
            ' year fields.
            If frmReport.DE6SUB.qtxtTaxYear.Text.Trim = "" Then
                .Append(Space(2))
            Else
                .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtTaxYear.Text.ToString, 2, "0"c, False))
            End If
            ' Same test as the district field: "Y" marks the all-districts request and "L" marks a
            ' single district.
            If frmReport.DE6SUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2).Trim = "00" Then
                .Append("Y")
            Else
                .Append("L")
            End If
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qcmbWorkSite.SelectedValue.ToString, 1, " "c, True))
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qtxtFiscalYear.Text.ToString, 2, "0"c, False))
            ' DateOnScreen is formatted as eight MMddyyyy digits and then passed with width 10 and
            ' a space pad character.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.DE6SUB.qdtpControlDate.DateOnScreen.ToString("MMddyyyy"), 10, " "c, True))

        End With
        Return args.ToString
    End Function

    ''' <summary>
    ''' Builds a yyyyMMdd string and zero-pads month and day, so month 3 becomes "03". The 1/1/1900
    ''' value gives eight spaces.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim tmpDate As String = ""
        If myDate = #1/1/1900# Then
            tmpDate = "        "
        Else
            tmpDate = tmpDate & myDate.Year.ToString
            If myDate.Month.ToString.Length < 2 Then
                tmpDate = tmpDate & "0" & myDate.Month.ToString
            Else
                tmpDate = tmpDate & myDate.Month.ToString
            End If
            If myDate.Day.ToString.Length < 2 Then
                tmpDate = tmpDate & "0" & myDate.Day.ToString
            Else
                tmpDate = tmpDate & myDate.Day.ToString
            End If
        End If
        Return tmpDate

    End Function

    ''' <summary>
    ''' Shared by the three numeric boxes. Any key that is not a digit or backspace is replaced with
    ''' Chr(0), so the box ignores it.
    ''' </summary>
    Private Sub txtRange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress, qtxtCalendarYear.KeyPress, qtxtBoxPayCode1.KeyPress
        If Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

#End Region

#Region "Methods used in multiple places"
    'Clear the fields and set defaults
    Public Sub ClearField()
        ' Restores the index recorded at load, so in "de6preld" mode the user's own district stays
        ' selected.
        qcmbDistrict.SelectedIndex = holdDefaultDistrict
        qtxtBxRpTitle.Text = ""
        qcmbQuarter.SelectedIndex = 0
        qtxtCalendarYear.Text = ""
        qtxtBoxPayCode1.Text = ""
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
        qtxtFiscalYear.Text = TELTANORClass.UserYear
        qdtpControlDate.ClearDate()


    End Sub
#End Region

End Class
