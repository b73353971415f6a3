Option Strict Off
Imports System.Globalization
Imports System.Windows.Forms
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Helpers shared by the panels: date conversions between Date and the server's text layouts,
''' fiscal years (July 1 to June 30, named by the year they end in), clearing of input controls
''' and the district permission of the CHGDI security string.
''' </summary>
Public Module modGlobal

    ''' <summary>
    ''' The date the helpers return for text that holds no date.
    ''' </summary>
    Private ReadOnly ZERO_DATE As Date = #1/1/1900#

    ''' <summary>
    ''' True for the values that stand for "no date": Date.MinValue, 12/31/1899 and 1/1/1900.
    ''' </summary>
    Public Function isZeroDate(ByVal myDate As Date) As Boolean
        Dim d As Date = myDate.Date
        Return d = Date.MinValue OrElse d = #12/31/1899# OrElse d = ZERO_DATE
    End Function

    ''' <summary>
    ''' "MMddyyyy", e.g. 6/11/2007 gives "06112007"; a zero date gives "00000000".
    ''' </summary>
    Public Function getMMDDCCYYStringFromDate(ByVal myDate As Date) As String
        If isZeroDate(myDate) Then Return "00000000"
        Return myDate.ToString("MMddyyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' "yyyyMMdd", e.g. 6/11/2007 gives "20070611"; a zero date gives "00000000".
    ''' </summary>
    Public Function getCCYYMMDDStringFromDate(ByVal myDate As Date) As String
        If isZeroDate(myDate) Then Return "00000000"
        Return myDate.ToString("yyyyMMdd", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' "MMddyy", e.g. 6/11/2007 gives "061107"; a zero date gives "000000".
    ''' </summary>
    Public Function getMMDDYYStringFromDate(ByVal myDate As Date) As String
        If isZeroDate(myDate) Then Return "000000"
        Return myDate.ToString("MMddyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' "MM/dd/yyyy" (10 characters), e.g. 6/11/2007 gives "06/11/2007"; a zero date gives "".
    ''' </summary>
    Public Function getMMDDYYYYDateFromDate(ByVal myDate As Date) As String
        If isZeroDate(myDate) Then Return ""
        Return myDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Reads "yyyyMMdd"; blank or unreadable text gives the zero date.
    ''' </summary>
    Public Function getDateFromCCYYMMDDString(ByVal strDate As String) As Date
        Dim result As Date
        If strDate IsNot Nothing AndAlso Date.TryParseExact(strDate.Trim, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, result) Then
            Return result
        End If
        Return ZERO_DATE
    End Function

    ''' <summary>
    ''' Reads "MMddyyyy"; blank or unreadable text gives the zero date.
    ''' </summary>
    Public Function getDateFromMMDDCCYYString(ByVal strDate As String) As Date
        Dim result As Date
        If strDate IsNot Nothing AndAlso Date.TryParseExact(strDate.Trim, "MMddyyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, result) Then
            Return result
        End If
        Return ZERO_DATE
    End Function

    ''' <summary>
    ''' Reads a date written with separators (e.g. "6/11/2007"); other text gives the zero date.
    ''' </summary>
    Public Function StringToDate(ByVal strDate As String) As Date
        If strDate Is Nothing OrElse strDate.Trim = "" OrElse IsNumeric(strDate.Trim) OrElse Not IsDate(strDate.Trim) Then
            Return ZERO_DATE
        End If
        Return CDate(strDate.Trim)
    End Function

    ''' <summary>
    ''' A two-digit year as four digits, 00-49 in 20xx and 50-99 in 19xx ("24" gives "2024", "95"
    ''' gives "1995"); other text is returned trimmed.
    ''' </summary>
    Public Function getFullYear(ByVal strYear As String) As String
        If strYear Is Nothing Then Return ""
        Dim yr As String = strYear.Trim
        If yr.Length = 2 AndAlso IsNumeric(yr) Then
            Return CStr(If(CInt(yr) < 50, 2000, 1900) + CInt(yr))
        End If
        Return yr
    End Function

    ''' <summary>
    ''' First day of fiscal year strYear: July 1 of the year before ("25" gives 7/1/2024).
    ''' </summary>
    Public Function FiscalYearBegDate(ByVal strYear As String) As Date
        Return New Date(CInt(getFullYear(strYear)) - 1, 7, 1)
    End Function

    ''' <summary>
    ''' Last day of fiscal year strYear: June 30 of that year ("24" gives 6/30/2024).
    ''' </summary>
    Public Function FiscalYearEndDate(ByVal strYear As String) As Date
        Return New Date(CInt(getFullYear(strYear)), 6, 30)
    End Function

    ''' <summary>
    ''' True when myDate lies within fiscal year strYear; False when the year cannot be read.
    ''' </summary>
    Public Function InCurrentFiscalYear(ByVal myDate As Date, ByVal strYear As String) As Boolean
        If Not IsNumeric(getFullYear(strYear)) Then Return False
        Return myDate.Date >= FiscalYearBegDate(strYear) AndAlso myDate.Date <= FiscalYearEndDate(strYear)
    End Function

    ''' <summary>
    ''' Empties every input control inside container (text, check, radio, date; combos back to
    ''' their first item), nested containers included.
    ''' </summary>
    Public Sub ClearControls(ByVal container As Control)
        ClearControls2(container.Controls)
    End Sub

    Public Sub ClearControls2(ByVal controls As Control.ControlCollection)
        For Each ctl As Control In controls
            If TypeOf ctl Is TELTANORDateTimePicker2 Then
                CType(ctl, TELTANORDateTimePicker2).ClearDate()
            ElseIf TypeOf ctl Is TextBoxBase Then
                ctl.Text = ""
            ElseIf TypeOf ctl Is CheckBox Then
                CType(ctl, CheckBox).Checked = False
            ElseIf TypeOf ctl Is RadioButton Then
                CType(ctl, RadioButton).Checked = False
            ElseIf TypeOf ctl Is ComboBox Then
                Dim cmb As ComboBox = CType(ctl, ComboBox)
                If cmb.Items.Count > 0 Then cmb.SelectedIndex = 0 Else cmb.Text = ""
            ElseIf ctl.HasChildren Then
                ClearControls2(ctl.Controls)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Whether the user may work with district districtNo: character n of the CHGDI security
    ''' string is "Y" for district n. With no CHGDI string only the user's own district is allowed.
    ''' </summary>
    Public Function IsDistrictAllowed(ByVal districtNo As String) As Boolean
        Dim userSec As String = ""
        If _SecuritySettings.ContainsKey("CHGDI") AndAlso _SecuritySettings("CHGDI") IsNot Nothing Then userSec = _SecuritySettings("CHGDI")
        If userSec.Trim = "" Then Return Trim(districtNo) = Trim(TELTANORClass.UserDiNo)
        If Not IsNumeric(districtNo) Then Return False
        Dim n As Integer = CInt(districtNo)
        If n <= 0 OrElse n > userSec.Length Then Return False
        Return userSec.Substring(n - 1, 1) = "Y"
    End Function

    ''' <summary>
    ''' Binds cmb to Key/Description pairs so the preset can store and restore SelectedValue; the
    ''' first key is selected.
    ''' </summary>
    Public Sub BindCombo(ByVal cmb As TELTANORComboBox, ByVal ParamArray keyDesc() As String)
        Dim dt As New DataTable(cmb.Name)
        dt.Columns.Add("Key", GetType(String))
        dt.Columns.Add("Description", GetType(String))
        For i As Integer = 0 To keyDesc.Length - 1 Step 2
            dt.Rows.Add(keyDesc(i), keyDesc(i + 1))
        Next
        cmb.DataSource = dt
        cmb.ValueMember = "Key"
        cmb.DisplayMember = "Description"
        cmb.SelectedValue = keyDesc(0)
    End Sub

    ''' <summary>
    ''' Lists in the combo the districts the user may select ("No - Name") and selects the logon
    ''' district, adding it when security leaves it out.
    ''' </summary>
    Public Sub LoadAllowedDistricts(ByVal combo As ComboBox)
        Dim holdLDistrictName As String = ""
        With combo
            .Items.Clear()
            For Each r As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Dim dist As TELTANORSystem.Databases.PERPAY.DISTRICT = DirectCast(r.Value, TELTANORSystem.Databases.PERPAY.DISTRICT)
                If dist.No = TELTANORClass.UserDiNo Then holdLDistrictName = dist.Name
                If IsDistrictAllowed(dist.No) AndAlso Not .Items.Contains(dist.No & " - " & dist.Name) Then
                    .Items.Add(dist.No & " - " & dist.Name)
                End If
            Next
            For i As Integer = 0 To .Items.Count - 1
                If CStr(.Items(i)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = i
                    Exit Sub
                End If
            Next
            .SelectedIndex = .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
        End With
    End Sub

    ''' <summary>
    ''' Pads a numeric entry with leading zeros to the box's MaxLength (e.g. "5" in a 2-character box
    ''' becomes "05") and returns the box's text. Other entries are left as typed.
    ''' </summary>
    Public Function FormatNumericTextBox(ByVal txt As TELTANORTextBox) As String
        Dim value As String = txt.Text.Trim
        If value <> "" AndAlso IsNumeric(value) AndAlso value.IndexOfAny(New Char() {"."c, "-"c, "+"c, ","c}) < 0 _
           AndAlso txt.MaxLength > 0 AndAlso txt.MaxLength < 32767 Then
            txt.Text = value.PadLeft(txt.MaxLength, "0"c)
        End If
        Return txt.Text
    End Function

    ''' <summary>
    ''' "Y" (the HP yes flag) is True, anything else False.
    ''' </summary>
    Public Function HPYesNoToBoolean(ByVal flag As String) As Boolean
        Return flag IsNot Nothing AndAlso flag.Trim.ToUpper = "Y"
    End Function

    ''' <summary>
    ''' Cuts text into pieces of size characters, the last one shorter; "" gives no pieces.
    ''' </summary>
    Public Function SplitStringIntoFixedSizeStringArray(ByVal text As String, ByVal size As Integer) As String()
        Dim parts As New List(Of String)
        If text IsNot Nothing Then
            For i As Integer = 0 To text.Length - 1 Step size
                parts.Add(text.Substring(i, Math.Min(size, text.Length - i)))
            Next
        End If
        Return parts.ToArray
    End Function

End Module
