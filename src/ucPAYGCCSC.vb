' Collects the parameters for a report request and turns them into one fixed-width request
' message. On load it sets the captions of the four benefit-class controls, clears the three dates
' and fills two combos: an SSN mask list and a district list. The district list is filtered to the
' user's allowed districts, with the user's own district preselected. The Shared Send method
' builds a header from the user's district, year and site, then appends GetData. GetData reads the
' instance held in frmReport.PAYGCCSC, not the caller. Key and focus handlers limit what the
' fiscal year, file version and mask fields accept.
#Region "Imports..."

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports System.Text
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports TELTANORSystem.Databases.PERPAY

#End Region

Public Class ucPAYGCCSC

#Region "Declarations & Properties..."

    Friend retrieve As String = ""
    ''' <summary>
    ''' Set only when a dictionary entry's No equals UserDiNo; it supplies the name for a fallback
    ''' entry when that district is not listed.
    ''' </summary>
    Private holdLDistrictName As String
    ''' <summary>
    ''' Index of the user's own district in qcmbDistrict, recorded when it is selected.
    ''' </summary>
    Private holdDistIndex As Integer

    Private Shared _SearchSocket As TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean

    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' The table starts with no columns; LoadHardCodedDropDowns adds them.
    ''' </summary>
    Private _dtSSN As DataTable = _dsDropDownLists.Tables.Add("SSN")


#End Region


#Region "Form Field Updates..."

    ''' <summary>
    ''' Captions come first, then the dates are cleared, then both combos are filled.
    ''' </summary>
    Private Sub ucJH0200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

#End Region


#Region "Dropdowns Load..."

    Private Sub LoadHardCodedDropDowns()
        Dim row As DataRow

        With _dtSSN
            ' Clear removes rows only, while the columns are added below, so this routine must run
            ' once per control instance.
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim i As Integer

            ' This yields 12 rows, "0" to "9", then "L" and "R", each with the same key and
            ' description.
            For i = 0 To 9
                row = .NewRow
                row("Key") = i.ToString
                row("Description") = i.ToString

                .Rows.Add(row)
            Next

            row = .NewRow
            row("Key") = "L"
            row("Description") = "L"
            .Rows.Add(row)

            row = .NewRow
            row("Key") = "R"
            row("Description") = "R"
            .Rows.Add(row)
        End With

        With qcmbBxSsnMask
            .Clear()

            .DataSource = _dtSSN
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any exception from the default selection of "0" is swallowed, so the list still
            ' loads.
            Try
                .SelectedValue = "0"
            Catch ex As Exception

            End Try
        End With

    End Sub

    Private Sub LoadDistrictDropdown()
        Dim SelectedDistrict As String = Nothing
        Dim Builder As New StringBuilder

        With qcmbDistrict
            .Items.Clear()

            ' Every dictionary value is treated as a DISTRICT; entries read as "No - Name", e.g.
            ' No "12" and Name "X" gives "12 - X".
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Select Case CType(kvp.Value, DISTRICT).No
                    Case UserDiNo
                        holdLDistrictName = CType(kvp.Value, DISTRICT).Name
                End Select
                ' The user's own district is listed even if IsDistrictAllowed rejects it. Because
                ' And does not short-circuit, IsDistrictAllowed is called for every entry.
                If Not IsDistrictAllowed(CType(kvp.Value, DISTRICT).No) And (CType(kvp.Value, DISTRICT).No <> UserDiNo) Then
                    Continue For
                End If
                SelectedDistrict = CType(kvp.Value, DISTRICT).No & " - " & CType(kvp.Value, DISTRICT).Name
                ' Equal "No - Name" strings are added only once.
                If Not .Items.Contains(SelectedDistrict) Then
                    .Items.Add(SelectedDistrict)
                End If
            Next

            ' An empty list still gets one entry, so setting SelectedIndex to 0 below cannot fail.
            If .Items.Count = 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
            End If

            .SelectedIndex = 0
            Dim i As Integer = -1
            ' The prefix includes " - ", so district "1" does not match "12 - X". Return stops at
            ' the first match.
            For d As Integer = 0 To .Items.Count - 1
                If CType(.Items.Item(d), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = d
                    i = d
                    holdDistIndex = d
                    Return
                End If
            Next

            ' Reached only when no entry starts with the user's number. The name in that case was
            ' not captured in this pass.
            If i < 0 Then
                'The user's District is not in the dropdown
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                For d As Integer = 0 To .Items.Count - 1
                    If CType(.Items.Item(d), String).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = d
                        i = d
                        holdDistIndex = d
                        Return
                    End If
                Next
            End If

        End With
    End Sub

#End Region


#Region "Data Send & Data Get..."

    ''' <summary>
    ''' msgSend is filled by reference. With district "7", year "2009" and site "12", the header
    ''' starts "00" &amp; "007" &amp; "2009" &amp; "0012". PadLeft never shortens longer values.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim DistrYr As String
        Dim userYr As String
        Dim siteYr As String

        DistrYr = UserDiNo.PadLeft(3, "0")
        userYr = UserYear.PadLeft(4, "0")
        siteYr = UserSite.PadLeft(4, "0")

        ' The following was added to support send to dbx changes
        Dim FilenameKeyCode As String = frmReport.selTree + ".!pjsch.!pact         "
        Dim i As Integer
        Dim sendToSpaces As String = ""
        ' Builds 37 spaces that sit between the site and the filename key code.
        For i = 1 To 37
            sendToSpaces = sendToSpaces & " "
        Next

        Dim DistrParticipantNo As String = "00"

        ' The report data comes from the shared frmReport form's instance of this control.
        Dim rptData As String = frmReport.PAYGCCSC.GetData
        msgSend = DistrParticipantNo + DistrYr + userYr + siteYr + sendToSpaces + FilenameKeyCode + rptData

    End Sub

    ''' <summary>
    ''' The record starts with "C", followed by district, date from, date to, fiscal year, control
    ''' date, file version, mask and four benefit-class groups. The widths add up to 87 characters
    ''' when each field fills its stated width.
    ''' </summary>
    Private Function GetData() As String 'String layout based on last update 1/15/2009
        Dim sbData As New StringBuilder(4000)
        With frmReport.PAYGCCSC
            ' Define your Data Here

            sbData.Append("C")
            ' Takes the first two characters of "No - Name", so "12 - X" gives "12". An item
            ' shorter than two characters, or no selection, throws.
            sbData.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, False))   ' 2 chars 
            sbData.Append(GetFixedLengthString(modGlobal.getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen), 10, " "c, True))   ' 10 chars
            sbData.Append(GetFixedLengthString(modGlobal.getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen), 10, " "c, True))   ' 10 chars
            sbData.Append(GetFixedLengthString(getFullYear(.qtxtFiscalYear.Text), 4, " "c, False))   ' 4 chars 
            sbData.Append(GetFixedLengthString(modGlobal.getCCYYMMDDStringFromDate(.qdateControlDate.DateOnScreen), 10, " "c, True))   ' 10 chars
            sbData.Append(GetFixedLengthString(.qtxtFileVersion.Text.ToUpper, 1, " "c, False))   ' 1 chars 
            sbData.Append(GetFixedLengthString(.qcmbBxSsnMask.SelectedValue.ToString, 1, " "c, True))   ' 1 chars or BLANK

            ' The 11-slot array is replaced by the GetValues result, and only indices 0 to 5 are
            ' read, so each result needs at least six non-null elements.
            Dim arrBenClass(10) As String
            arrBenClass = .benclassCost.GetValues(True) 'expect a 6 item array
            Dim index As Integer
            ' The groups go out in a fixed order: Cost, Share, Contribution, then Insurance, 12
            ' characters each.
            For index = 0 To 5
                sbData.Append(GetFixedLengthString(arrBenClass(index).ToString, 2, " "c, True)) '2 chars * 6 = 12 chars (1 or 2 numeric or 1-2 blank)
            Next

            arrBenClass = .benclassShare.GetValues(True) 'expect a 6 item array
            For index = 0 To 5
                sbData.Append(GetFixedLengthString(arrBenClass(index).ToString, 2, " "c, True)) '2 chars * 6 = 12 chars (1 or 2 numeric or 1-2 blank)
            Next

            arrBenClass = .benclassContribution.GetValues(True) 'expect a 6 item array
            For index = 0 To 5
                sbData.Append(GetFixedLengthString(arrBenClass(index).ToString, 2, " "c, True)) '2 chars * 6 = 12 chars (1 or 2 numeric or 1-2 blank)
            Next

            arrBenClass = .benclassInsurance.GetValues(True) 'expect a 6 item array
            For index = 0 To 5
                sbData.Append(GetFixedLengthString(arrBenClass(index).ToString, 2, " "c, True)) '2 chars * 6 = 12 chars (1 or 2 numeric or 1-2 blank)
            Next

        End With
        Return sbData.ToString()
    End Function

#End Region


#Region "Clear Fields..."
    ''' <summary>
    ''' Resets the dates, the text fields and the four benefit-class controls. The district and SSN
    ''' mask combos keep their selection.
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
#End Region


#Region "Event Subs ..."

    Private Sub qtxtFiscalYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtFiscalYear.LostFocus
        If Me.qtxtFiscalYear.Text.Trim <> "" Then
            ' Uses the same getFullYear conversion that GetData applies, so the field shows the
            ' year that will be sent.
            Me.qtxtFiscalYear.Text = getFullYear(Me.qtxtFiscalYear.Text)
        End If
    End Sub

    ''' <summary>
    ''' Attached only to qtxtFiscalYear. Anything outside '0' to '9' is marked handled, which blocks
    ''' it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFiscalYear.KeyPress
        'Only allow number entry in the numeric fields-ASCII 48-57 represent numerics 0-9
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (8) is below 48, so it is rejected first and re-allowed here.
        If Asc(e.KeyChar) = 8 Then 'ASCII 8 represents backspace
            e.Handled = False
        End If
    End Sub

    Private Sub qtxtFileVersion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtFileVersion.KeyPress
        'only allow numbers and Letters for file version, file version can be 0 to Z
        If Not (Char.IsLetter(e.KeyChar) Or Char.IsNumber(e.KeyChar)) Then
            If Asc(e.KeyChar) <> 8 Then 'ASCII 8=Backspace Key
                ' Replacing the character with ChrW(0) suppresses it, rather than setting Handled.
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub qcmbBxSsnMask_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Typing "l" selects key "L". Text that matches no key, e.g. "X", leaves SelectedValue
        ' Nothing, and the mask resets to "0".
        Me.qcmbBxSsnMask.SelectedValue = Me.qcmbBxSsnMask.Text.ToUpper
        If Me.qcmbBxSsnMask.SelectedValue Is Nothing Then
            Me.qcmbBxSsnMask.SelectedValue = "0"
        End If
    End Sub

    Private Sub qcmbBxSsnMask_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qcmbBxSsnMask.KeyPress
        ' KeyPress fires before the pressed character reaches Text, so the match uses the text as
        ' it was before this key.
        Me.qcmbBxSsnMask.SelectedValue = Me.qcmbBxSsnMask.Text.ToUpper
        If Me.qcmbBxSsnMask.SelectedValue Is Nothing Then
            Me.qcmbBxSsnMask.SelectedValue = "0"
        End If
    End Sub

#End Region

End Class
