' Collects the settings for one report run (title, mode, district, year, posting date and posting
' description) and turns them into a single fixed-width request string. Load fills the mode and
' district lists and sets the year length by server data type, and ClearField restores the same
' defaults. Send builds a header from the signed-on user's district, year and site plus the
' selected tree function, then appends GetData, which reads the PE0910 instance on the default
' frmReport. The server data type ("QDBI" or not) sets both the year length here and the district
' and year layout in GetData, so the two must agree.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPE0910

#Region "Declares"
    ''' <summary>
    ''' Backing table for the mode combo; its Key column ("R" or "U") is what GetData sends as the
    ''' one-character mode.
    ''' </summary>
    Dim dtMode As New DataTable("Mode")
    ''' <summary>
    ''' Index of the user's own district in the district combo, found by LoadDistrictDropdown and
    ''' reused by ClearField.
    ''' </summary>
    Dim intDistrictDefault As Integer
    ''' <summary>
    ''' Name of the district whose number equals UserDiNo, used when that district has to be added
    ''' to the list by hand.
    ''' </summary>
    Dim holdLDistrictName As String
    '-----------------------------------------------------
#End Region


#Region "Form Events"

    Private Sub ucPaysub_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        LoadHardCodedDropDowns()

        '------------
        LoadDistrictDropdown()

        ' Non-QDBI servers take a two-digit year and QDBI a full year, matching how GetData
        ' formats the year.
        If _MySocketProxy.ServerDataType <> "QDBI" Then
            qtxtYear.MaxLength = 2
        Else
            qtxtYear.MaxLength = 4
        End If

        '--------------------------------------
        '   12/02 ADD
        '-------------
        qdatePostingDate.ClearDate()

    End Sub
    Private Sub LoadHardCodedDropDowns()

        Dim drow As DataRow


        With dtMode

            ' Clearing columns and rows first lets this run again without adding duplicate
            ' columns.
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            drow = .NewRow
            drow("Key") = "R"
            drow("Description") = "Report Only"
            .Rows.Add(drow)

            drow = .NewRow
            drow("Key") = "U"
            drow("Description") = "Report and Update"
            .Rows.Add(drow)

        End With

        With qcmbMode
            .DataSource = dtMode
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "R"
        End With

    End Sub

    Private Sub LoadDistrictDropdown()

        Dim strDropdown As String
        Dim sbReturnString As New System.Text.StringBuilder
        Dim i As Integer
        Dim intSelectedDistrict As Integer
        Dim qcmbDropdown As TELTANORComboBox


        intDistrictDefault = 0
        qcmbDropdown = qcmbDistrict

        With qcmbDropdown

            .Items.Clear()

            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary

                Select Case DirectCast(kvp.Value, DISTRICT).No
                    Case UserDiNo
                        holdLDistrictName = DirectCast(kvp.Value, DISTRICT).Name
                End Select
                ' Only allowed districts are listed, as "No - Name", and Contains keeps a district
                ' from showing twice.
                If modGlobal.IsDistrictAllowed(DirectCast(kvp.Value, DISTRICT).No) Then
                    strDropdown = DirectCast(kvp.Value, DISTRICT).No & " - " & DirectCast(kvp.Value, DISTRICT).Name
                    If Not .Items.Contains(strDropdown) Then
                        Select Case DirectCast(kvp.Value, DISTRICT).No
                            Case "00"
                        End Select
                        .Items.Add(strDropdown)
                    End If
                End If

            Next

            ' With no allowed districts, the user's own district is still offered so something can
            ' be selected.
            If .Items.Count = 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
            End If

            intSelectedDistrict = -1
            For i = 0 To .Items.Count - 1
                ' Matching on the number plus the separator means user district "1" selects "1 -
                ' ..." and not "10 - ...".
                If CStr(.Items(i)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = i
                    intSelectedDistrict = i
                    intDistrictDefault = i
                    Exit For
                End If
            Next i

            ' Reached only when the list held other districts but not the user's; the entry is
            ' appended, then found by the same search and made the default.
            If intSelectedDistrict < 0 Then
                .Items.Add(UserDiNo & " - " & holdLDistrictName)
                For i = 0 To .Items.Count - 1
                    If CStr(.Items(i)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = i
                        intSelectedDistrict = i
                        intDistrictDefault = i
                        Exit For
                    End If
                Next i
            End If


        End With

    End Sub

    Friend Sub ClearField()

        qcmbMode.SelectedValue = "R"

        qtxtBxRpTitle.Clear()

        qdatePostingDate.ClearDate()

        qtxtPostDesc.Clear()

        qtxtYear.Clear()

        ' Restores the district chosen at load rather than the first item.
        qcmbDistrict.SelectedIndex = intDistrictDefault

    End Sub
#End Region

#Region "Constructors and Destructors"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region "Control Events"
    Private Sub qcmbCombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbMode.LostFocus
        Dim cmbdoi As TELTANORComboBox = CType(sender, TELTANORComboBox)
        ' Tries the typed text in upper case; when nothing matches, the first row, Report Only, is
        ' selected.
        cmbdoi.SelectedItem = cmbdoi.Text.ToUpper
        If cmbdoi.SelectedItem Is Nothing Then
            cmbdoi.SelectedIndex = 0
        End If
    End Sub
#End Region

#Region "Shared Methods"
    '---------------------------------------------------------------------------
    '
    '---------------------------------------------------------------------------
    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Integer
        Dim strDI As String
        Dim strUserDI As String
        Dim strSite As String
        Dim strYear As String
        Dim strfunction As String
        Dim strNoClearFields As String
        Dim strEnding As String
        '
        strDI = "00"
        ' PadLeft only widens, so with values within these widths the part before the function is
        ' 2+3+4+4+37 = 50 characters; user district "12" becomes "012".
        strUserDI = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        strYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        strSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strfunction = frmReport.selTree & "st.!pjsch.!pact         "
        '
        strNoClearFields = ""
        For i = 1 To 37
            strNoClearFields += " "
        Next
        strEnding = My.Forms.frmReport.PE0910.GetData
        '
        msgSend = strDI & strUserDI & strYear & strSite & strNoClearFields & strfunction & strEnding
        '
    End Sub
    Private Function GetData() As String

        Dim objstring As New System.Text.StringBuilder(4000)
        With My.Forms.frmReport.PE0910

            objstring.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))

            objstring.Append(CoreRoutines.GetFixedLengthString(.qcmbMode.SelectedValue.ToString, 1, " "c, True))

            ' Title (30) and mode (1) come first in both layouts; the district and year layout
            ' depends on server type.
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                'extract just the XX prefix of the district
                objstring.Append(CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
                ' Year text "7" is sent as "07"; the MaxLength of 2 set at load keeps it to two
                ' digits.
                objstring.Append(.qtxtYear.Text.PadLeft(2, "0"c))

            Else

                ' The first three characters of "05 - Name" trim to "05", which is then given
                ' width 3 with "0" as fill, while "105" passes unchanged. Both branches need a
                ' selected district, or SelectedItem.ToString fails.
                objstring.Append(CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 3).Trim, 3, "0"c, False))
                objstring.Append(modGlobal.getFullYear(.qtxtYear.Text))

            End If

            ' The posting date goes in century-year-month-day order, followed by the 30-wide
            ' description.
            objstring.Append(modGlobal.getCCYYMMDDStringFromDate(.qdatePostingDate.DateOnScreen))


            objstring.Append(CoreRoutines.GetFixedLengthString(.qtxtPostDesc.Text, 30, " "c, True))

        End With
        Return objstring.ToString

    End Function

#End Region

End Class
