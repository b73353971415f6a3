' A report-parameter panel that turns on-screen choices into one fixed-layout request string. On
' load it sets captions on the four benefit-class subcontrols, clears the dates, fills the SSN
' mask list with "0"–"9", "L" and "R", and fills the district list from _DistrictDictionary,
' selecting the user's district. The shared Send builds a header and appends GetData's fields.
' Both read the instance held in frmReport.PAYHEAMR, not the caller, so that instance must be
' loaded first. Key handlers limit what can be typed, and lost-focus handlers normalize the fiscal
' year and SSN mask.
Option Explicit On
Option Infer Off
Option Strict On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.Databases
Imports TELTANORSystem.ConstantsAndStructures


Public Class ucPAYHEAMR


    Friend retrieve As String = ""
    ''' <summary>
    ''' Name of the user's own district, captured from the dictionary even when that district is
    ''' filtered out, so the fallback item text carries a name.
    ''' </summary>
    Private holdLDistrictName As String
    ''' <summary>
    ''' Index of the user's district item in qcmbDistrict, written only when that item is found.
    ''' </summary>
    Private holdDistIndex As Integer

#Region " Private Type Declarations "


#End Region

#Region " API Constant Declarations "


#End Region

#Region " API Function Declarations "


#End Region

#Region " Private Variable Declarations "


    Private Shared _SearchSocket As TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    Friend usersecJH0900 As String

    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' Created empty with the dataset; LoadHardCodedDropDowns adds its columns, and the Load
    ''' handler calls that method once.
    ''' </summary>
    Private _dtSSN As DataTable = _dsDropDownLists.Tables.Add("SSN")

#End Region '' Private Variable Declarations

#Region " Private Methods "

    ''' <summary>
    ''' Runs the setup in order: the security value, captions, cleared dates, then both dropdowns,
    ''' so the lists exist before any selection is made.
    ''' </summary>
    Private Sub ucJH0200_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        usersecJH0900 = _SecuritySettings.Item("JH0900ST").ToString()

        benclassCost.lblFirstLine.Text = "Benefit class for employer's cost for all medical, dental and vision benefits,"
        benclassCost.lblSecondLine.Text = "including employer share and contributions paid on behalf of the employee"
        benclassShare.lblFirstLine.Text = ""
        benclassShare.lblSecondLine.Text = "Benefit class for employer's share of pension payments"
        benclassContribution.lblFirstLine.Text = ""
        benclassContribution.lblSecondLine.Text = "Benefit class for employee's pension contribution paid by the employer"
        benclassInsurance.lblFirstLine.Text = "Benefit class for cost to the employer for long term disability, "
        benclassInsurance.lblSecondLine.Text = "life, Medicare and Social Security insurance"

        qdateControlDate.ClearDate()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        '' 1.) Build Datatables and Dropdown Lists
        ''*** "SSN"
        With _dtSSN
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            ' Produces twelve rows in all: keys "0" through "9", then "L" and "R", with
            ' Description always equal to Key.
            For x As Integer = 0 To 9
                Dim _row As DataRow = .NewRow
                _row("Key") = x.ToString
                _row("Description") = x.ToString
                .Rows.Add(_row)
            Next

            Dim _row2 As DataRow = .NewRow
            _row2("Key") = "L"
            _row2("Description") = "L"
            .Rows.Add(_row2)

            Dim _row3 As DataRow = .NewRow
            _row3("Key") = "R"
            _row3("Description") = "R"
            .Rows.Add(_row3)
        End With
        '' 2.) Bind to dropdown lists
        ''*** "SSN"
        With qcmbBxSsnMask
            .Clear()
            .DataSource = _dtSSN
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any error from selecting "0" is swallowed, leaving whatever selection binding
            ' produced.
            Try
                .SelectedValue = "0"
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Builds "number - name" items, so "12" and "Main" become "12 - Main", and always leaves the
    ''' user's district selected.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim CmbItem As String = Nothing
        Dim StrBuilder As New Text.StringBuilder
        With qcmbDistrict
            .Items.Clear()
            For Each districtKvp As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Dim districtNo As String = CType(districtKvp.Value, PERPAY.DISTRICT).No

                If districtNo = UserDiNo Then holdLDistrictName = CType(districtKvp.Value, PERPAY.DISTRICT).Name

                ' Districts the user may not see are skipped, except the user's own, which always
                ' passes.
                If Not IsDistrictAllowed(districtNo) And districtNo <> UserDiNo Then Continue For

                CmbItem = districtNo & " - " & CType(districtKvp.Value, PERPAY.DISTRICT).Name

                ' Duplicate text is added once, so districts sharing number and name collapse to
                ' one item.
                If Not .Items.Contains(CmbItem) Then .Items.Add(CmbItem)
            Next
            ' An empty list gets the user's district, so setting SelectedIndex to 0 cannot fail on
            ' an empty list.
            If .Items.Count = 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
            End If
            .SelectedIndex = 0

            ' set to user district 
            Dim index As Integer = -1
            For x As Integer = 0 To .Items.Count - 1

                ' Matching uses the district number before " - ", so every item must start with
                ' a district number and " - ".
                If CType(.Items(x), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = x
                    index = x
                    holdDistIndex = x
                    Exit For
                End If
            Next
            ' No match means the user's district was not listed; for example, items "05 - A" and
            ' UserDiNo "12" append "12 - Name". The second search then finds that appended item.
            If index < 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                For x As Integer = 0 To .Items.Count - 1

                    If CType(.Items(x), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = x
                        index = x
                        holdDistIndex = x
                        Exit For
                    End If
                Next
            End If
        End With
    End Sub


    ''' <summary>
    ''' The caller receives the finished message through the ByRef parameter. The layout is report
    ''' id "00", district, year and site padded with zeros, 37 spaces, the report file name, then
    ''' the field data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim x As Integer
        Dim strReport_ID As String = "00"
        ' PadLeft only lengthens, so "7" becomes "007", while a longer value passes unchanged.
        Dim strDistrict As String = UserDiNo.PadLeft(3, "0"c)
        Dim fiscalYear As String = UserYear.PadLeft(4, "0"c)
        Dim siteNumber As String = UserSite.PadLeft(4, "0"c)
        Dim ReportFile As String = frmReport.selTree & ".!pjsch.!pact         "

        Dim strBlank As String = ""
        For x = 1 To 37
            strBlank += " "
        Next
        'filling....
        Dim strData As String
        strData = frmReport.PAYHEAMR.GetData()

        msgSend = strReport_ID & strDistrict & fiscalYear & siteNumber & strBlank & ReportFile & strData

    End Sub

    Private Function GetData() As String
        Dim SBuilder As New System.Text.StringBuilder(4000)
        Dim PAYHEAMR As ucPAYHEAMR = frmReport.PAYHEAMR

        With PAYHEAMR
            '** District **
            SBuilder.Append("C")
            ' Writes "C" and then the first two characters of the selected item. For "12 - Main"
            ' that is "12", while the header pads the district to three.
            SBuilder.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, False))

            'Date From
            SBuilder.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen), 10, " "c, True))

            'Date To
            SBuilder.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen), 10, " "c, True))


            'fiscal year
            SBuilder.Append(GetFixedLengthString(getFullYear(.qtxtFiscalYear.Text), 4, " "c, False))

            '"Control Date
            SBuilder.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.qdateControlDate.DateOnScreen), 10, " "c, True))

            'Data File Version
            SBuilder.Append(GetFixedLengthString(.qtxtFileVersion.Text.ToUpper, 1, " "c, False))

            'SSN masking
            SBuilder.Append(GetFixedLengthString(.qcmbBxSsnMask.SelectedValue.ToString, 1, " "c, True))

            'ucMFbenClassCost
            Dim benEfit() As String = New String(10) {}
            benEfit = .benclassCost.GetValues(True)
            ' The array is replaced by GetValues, so its initial size is irrelevant. Only entries
            ' 0–5 are written, as six 2-wide fields per class, 48 characters for the four classes.
            For x As Integer = 0 To 5
                SBuilder.Append(GetFixedLengthString(benEfit(x).ToString, 2, " "c, True))
            Next

            'benclassShare
            benEfit = .benclassShare.GetValues(True)
            For x As Integer = 0 To 5
                SBuilder.Append(GetFixedLengthString(benEfit(x).ToString, 2, " "c, True))
            Next

            'benclassContribution
            benEfit = .benclassContribution.GetValues(True)
            For x As Integer = 0 To 5
                SBuilder.Append(GetFixedLengthString(benEfit(x).ToString, 2, " "c, True))
            Next

            'benclassInsurance
            benEfit = .benclassInsurance.GetValues(True)
            For x As Integer = 0 To 5
                SBuilder.Append(GetFixedLengthString(benEfit(x).ToString, 2, " "c, True))
            Next

        End With

        Return SBuilder.ToString
    End Function

#End Region '' Private Methods

#Region " Public Methods "

    ''' <summary>
    ''' Resets dates, text boxes and the four benefit classes; the district and SSN mask selections
    ''' are kept.
    ''' </summary>
    Public Sub ClearField()
        qdateControlDate.ClearDate()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qtxtFiscalYear.Clear()
        qtxtFileVersion.Clear()
        benclassContribution.ClearField()
        benclassCost.ClearField()
        benclassInsurance.ClearField()
        benclassShare.ClearField()
    End Sub
#End Region '' Public Methods

#Region " Event Handlers "
    Private Sub qtxtFiscalYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtFiscalYear.LostFocus
        ' Blank text stays blank; anything else is replaced by getFullYear's result when focus
        ' leaves.
        If qtxtFiscalYear.Text.Trim <> "" Then qtxtFiscalYear.Text = getFullYear(qtxtFiscalYear.Text)
    End Sub

    ''' <summary>
    ''' Any key outside '0'–'9' is first blocked, then backspace (8) is let through again, so only
    ''' digits and backspace reach the box.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress
        'quick filter obvious charaters
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    Private Sub qtxtFileVersion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFileVersion.KeyPress
        ' Allows any Unicode letter or digit plus backspace; other keys are changed to the null
        ' char and do not appear.
        If Not (Char.IsLetter(e.KeyChar) Or Char.IsNumber(e.KeyChar)) AndAlso Asc(e.KeyChar) <> 8 Then e.KeyChar = ControlChars.NullChar
    End Sub

    Private Sub qcmbBxSsnMask_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Uppercasing lets "l" or "r" match keys "L" and "R". Text with no matching key leaves
        ' SelectedValue as Nothing, which falls back to "0".
        qcmbBxSsnMask.SelectedValue = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedValue Is Nothing Then
            qcmbBxSsnMask.SelectedValue = "0"  'not selected in dropdown so set to "0"
        End If
    End Sub
     
    Private Sub qcmbBxSsnMask_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qcmbBxSsnMask.KeyPress
        ' KeyPress fires before the pressed key changes Text, so this matches the text as it stood
        ' before the keystroke.
        qcmbBxSsnMask.SelectedValue = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedValue Is Nothing Then
            qcmbBxSsnMask.SelectedValue = "0"  'not selected in dropdown so set to "0"
        End If
    End Sub

#End Region  '' Event Handlers

End Class
