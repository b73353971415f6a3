' Collects report parameters on screen and turns them into one fixed-width request string. Loading
' fills the report-type and sort combos with fixed choices and then resets every field. The shared
' Send builds a header from the user's DI number, year and site, adds blank control fields and the
' program name, then appends the body that GetData reads from the control hosted at
' frmReport.PER770. GetData writes each field at a fixed width, so field order and padding set the
' layout of the body.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports System.Text
Imports TELTANORSystem.QSSNETRestClients
Imports TELTANORSystem.TELTANORNetDatabases
Imports TELTANORSystem.ShellAndError
Public Class ucPER770

    Private _dtReportType As New DataTable("_dtReportType")
    Private _dtSort As New DataTable("_dtSort")
    ''' <summary>
    ''' The combos are bound before ClearField runs, so its SelectedValue "1" can match a row; Count
    ''' 10 matches the ten work-location slots GetData reads.
    ''' </summary>
    Private Sub ucSEN200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoadHardCodedDropDowns()
        Me.UcMFWorkLocation1.Count = 10
        Me.ClearField()
    End Sub

    ''' <summary>
    ''' Clear removes rows but not columns, so this expects to run once per control; the returned
    ''' string is always empty.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String

        With Me._dtReportType
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim row As DataRow = .NewRow
            row("Key") = "1"
            row("Description") = "Hours"
            .Rows.Add(row)

            row = .NewRow
            row("Key") = "2"
            row("Description") = "Days"
            .Rows.Add(row)

        End With

        ' ValueMember is Key, so SelectedValue yields "1" or "2", which GetData appends as a
        ' single character.
        Me.qcmbReportType.DataSource = Me._dtReportType
        Me.qcmbReportType.ValueMember = "Key"
        Me.qcmbReportType.DisplayMember = "Description"
        Me.qcmbReportType.SelectedValue = "1"

        With Me._dtSort
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim row As DataRow = .NewRow
            row("Key") = "1"
            row("Description") = "Work Loc/Barg. Unit"
            .Rows.Add(row)

            row = .NewRow
            row("Key") = "2"
            row("Description") = "Work Loc/Leave Group"
            .Rows.Add(row)

        End With

        Me.qcmbSortOption.DataSource = Me._dtSort
        Me.qcmbSortOption.ValueMember = "Key"
        Me.qcmbSortOption.DisplayMember = "Description"
        Me.qcmbSortOption.SelectedValue = "1"

        Return ""

    End Function

    ''' <summary>
    ''' This function will build the string to be sent to the RESTful API
    ''' </summary>
    ''' <param name="msgSend"></param>
    ''' <remarks></remarks>
    Public Shared Sub Send(ByRef msgSend As String)

        ' The header is "00", the DI number zero-padded to 3, year to 4, site to 4; e.g. UserDiNo
        ' "7" becomes "007".
        Dim strLC As String = "00"
        Dim strDINo As String = UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = UserYear.PadLeft(4, "0"c)
        Dim strSite As String = UserSite.PadLeft(4, "0"c)
        ' This is 8 + 7 + 6 = 21 characters plus nine spaces, giving 30.
        Dim strProgramName As String = "per770st" & ".!pjsch" & ".!pact" & "         "
        Dim strControlFields As String = ""
        'Since semicolons are used within the transactions as delimiters, it is sugested that "$" be used in your data fields.
        'The total length of strControlFields must equal 37.

        Dim i As Integer
        ' Runs 37 times, giving the required 37 spaces.
        For i = 1 To 37
            strControlFields = strControlFields & " "
        Next

        ' Send is Shared, so the body is read from the control on frmReport, not from any
        ' particular instance.
        Dim msgData As String = frmReport.PER770.GetData()

        msgSend = strLC & strDINo & strYear & strSite & strControlFields & strProgramName & msgData

    End Sub

    Private Function GetData() As String

        Dim oStr As New StringBuilder(4000)
        Dim oCtrl As ucPER770 = My.Forms.frmReport.PER770

        ' Each date is written as MMDDCCYY and then followed by two spaces.
        oStr.Append(getMMDDCCYYStringFromDate(oCtrl.qdateFrom.DateOnScreen))
        oStr.Append(Space(2))
        oStr.Append(getMMDDCCYYStringFromDate(oCtrl.qdateTo.DateOnScreen))
        oStr.Append(Space(2))
        oStr.Append(oCtrl.qcmbReportType.SelectedValue.ToString)
        oStr.Append(oCtrl.qcmbSortOption.SelectedValue.ToString)
        oStr.Append(oCtrl.qcmbBxSsnMask.SelectedItem.ToString)
        oStr.Append(oCtrl.qtxtSSNMaskChar.Text)

        Dim iLoop As Integer
        Dim strTxt(20) As String
        ' Only indices 0 to 9 are read, so GetValues must return at least ten entries; each unit
        ' is zero-padded, "5" becomes "05", and blanks become two spaces, giving 20 characters.
        strTxt = oCtrl.UcMFBargainingUnit1.GetValues(True)
        For iLoop = 0 To 9
            If Trim(strTxt(iLoop)) <> "" Then
                oStr.Append(strTxt(iLoop).PadLeft(2, "0"c))
            Else
                oStr.Append(Space(2))
            End If
        Next
        ' Locations are zero-padded to four, "12" becomes "0012", giving 40 characters in all.
        strTxt = oCtrl.UcMFWorkLocation1.GetValues(True)
        For iLoop = 0 To 9
            If Trim(strTxt(iLoop)) <> "" Then
                oStr.Append(strTxt(iLoop).PadLeft(4, "0"c))
            Else
                oStr.Append(Space(4))
            End If
        Next
        strTxt = oCtrl.UcMFLeaveGroup1.GetValues(True)
        For iLoop = 0 To 9
            If Trim(strTxt(iLoop)) <> "" Then
                ' Leave groups are padded on the right with spaces instead, so "A" becomes "A ".
                oStr.Append(strTxt(iLoop).PadRight(2, " "c))
            Else
                oStr.Append(Space(2))
            End If
        Next

        'ucMFSSN1
        oStr.Append(oCtrl.UcMFSSN1.GetValuesAsString(True))

        ' Only the local reference is dropped; the control itself stays on the form.
        oCtrl = Nothing

        Return oStr.ToString


    End Function
    ''' <summary>
    ''' Resets the whole screen: dates cleared, both combos back to key "1", the mask combo to its
    ''' first item, and the mask character to "#".
    ''' </summary>
    Public Sub ClearField()
        Me.qdateFrom.ClearDate()
        Me.qdateTo.ClearDate()
        Me.qcmbReportType.SelectedValue = "1"
        Me.qcmbSortOption.SelectedValue = "1"
        Me.qcmbBxSsnMask.SelectedIndex = 0
        Me.qtxtSSNMaskChar.Text = "#"

        Me.UcMFBargainingUnit1.ClearField()
        Me.UcMFWorkLocation1.ClearField()
        Me.UcMFLeaveGroup1.ClearField()
        Me.UcMFSSN1.ClearField()

    End Sub

    ''' <summary>
    ''' Only "MasterFile" is acted on, clearing just the four lists; dates, combos and mask stay as
    ''' they are, and any other value does nothing.
    ''' </summary>
    Public Sub ClearField(ByVal strFieldType As String)
        Select Case strFieldType
            Case "MasterFile"
                Me.UcMFBargainingUnit1.ClearField()
                Me.UcMFWorkLocation1.ClearField()
                Me.UcMFLeaveGroup1.ClearField()
                Me.UcMFSSN1.ClearField()
        End Select

    End Sub
    ''' <summary>
    ''' Restores key "1" when the selection is empty, so SelectedValue.ToString in GetData has a
    ''' value to read.
    ''' </summary>
    Private Sub qcmbReportType_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbReportType.Validated

        With Me
            If .qcmbReportType.SelectedValue Is Nothing Then .qcmbReportType.SelectedValue = "1"
        End With

    End Sub


    Private Sub qcmbSortOption_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbSortOption.Validated

        With Me
            If .qcmbSortOption.SelectedValue Is Nothing Then .qcmbSortOption.SelectedValue = "1"
        End With

    End Sub
End Class
