' Fills the report grid, lump-rule list, district combo and class-type combos of the ACA100 user
' control, sends grid clicks and picker buttons to account lookup and master-file pickers, and
' builds the outgoing request string. The ACA900 permission string that GetUserSec stores must be
' set before SetupGridReports runs, since its first character decides whether the third grid row
' offers ACA900 and which of its cells are read-only. Send reads that same string and grid row to
' choose the server program. Account lookups come back through UpdateAccountClass, which moves
' onto the UI thread and writes a formatted account into the main grid using the district layout
' from SetUpAccountDataEntry.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucACA100
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Rebuilds the three-row report grid, where Item takes column then row, so Item(1, 2) is the
    ''' description of row 2. Rows 0 and 1 are fixed; row 2 depends on the server data type and the
    ''' first character of _usersecACA900.
    ''' </summary>
    Private Sub SetupGridReports()
        With Me.qgrdReport
            .Rows.Clear()
            .AddRow()
            .Item(0, 0).Value = "ACA100"
            .Item(1, 0).Value = "Earnings Analysis"

            .AddRow()
            .Item(0, 1).Value = "ACA120"
            .Item(1, 1).Value = "ACA Class Detail/Summary"

            ' Outside QDBI the ACA900 row appears only when the permission starts with H;
            ' otherwise a placeholder row fills the slot, so the grid still has three rows.
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                If _usersecACA900 <> "" AndAlso Mid(_usersecACA900, 1, 1) = "H" Then
                    .AddRow()
                    .Item(0, 2).Value = "ACA900"
                    .Item(1, 2).Value = "Multi-District Earnings Analysis"
                Else
                    .AddRow()
                    .Item(0, 2).Value = "ACAxxx"
                    .Item(1, 2).Value = "Reserved for future use"
                End If
            Else
                ' On QDBI the ACA900 row always appears, and the permission letter locks columns:
                ' R locks 4 and 5, F locks 3, B and H lock none, and any other letter or an empty
                ' string locks 2 through 5. Column 2 of this row is the cell Send reads to choose
                ' the ACA900 program, so locking it keeps the user from changing that choice.
                .AddRow()
                .Item(0, 2).Value = "ACA900"
                .Item(1, 2).Value = "Multi-District Earnings Analysis"
                If _usersecACA900 <> "" Then
                    Select Case Mid(_usersecACA900, 1, 1)
                        Case "R" : .Item(4, 2).ReadOnly = True : .Item(5, 2).ReadOnly = True
                        Case "F" : .Item(3, 2).ReadOnly = True
                        Case "B", "H"
                        Case Else : .Item(2, 2).ReadOnly = True : .Item(3, 2).ReadOnly = True : .Item(4, 2).ReadOnly = True : .Item(5, 2).ReadOnly = True
                    End Select
                Else
                    .Item(2, 2).ReadOnly = True : .Item(3, 2).ReadOnly = True : .Item(4, 2).ReadOnly = True : .Item(5, 2).ReadOnly = True
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Appends without clearing, so a second call would list the three rules twice.
    ''' </summary>
    Private Sub AddLumpRules()
        With Me.qlstBxLump
            .Items.Add("01 - Use 173.33 as monthly hours")
            .Items.Add("02 - Use Pay Schedule hours")
            .Items.Add("03 - Use PPO fields when available for a pay line (ENH Payroll Only)")
        End With
    End Sub

    ''' <summary>
    ''' Reads every USERSEC record and keeps the parameters of the one whose key, padded to 8 and
    ''' trimmed, is ACA900.
    ''' </summary>
    Private Sub GetUserSec()
        Dim timeSharing As Boolean = False
        Dim UserSecTable As New Dictionary(Of String, TELTANORNetBase.IMasterfileRetriever)

        ' The returned dictionary replaces the empty one created above.
        UserSecTable = TELTANORNetBase.QSSXDSProxy.USERSECRequestAll(New Databases.QSSCUSTM.USERSEC256(Nothing), _MySocketProxy.ServerDataType, timeSharing)
        For Each row As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In UserSecTable
            ' If several keys match, the last one iterated wins; if none match, _usersecACA900
            ' keeps its earlier value.
            If TELTANORNetBase.CoreRoutines.GetFixedLengthString(row.Key.Trim, 8, CChar(Space(1)), True).Trim = "ACA900" Then
                ' Parms is cast to USERSEC256, normalised to 70 characters and trimmed; only its
                ' first character is tested by SetupGridReports, while Send only checks that it is
                ' non-empty.
                Me._usersecACA900 = TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(row.Value, Databases.QSSCUSTM.USERSEC256).Parms.Trim, 70, CChar(Space(1)), True).Trim
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills qcmbDistrict with "number - name" entries for allowed districts and selects the
    ''' logged-on district, remembering its index in _intholdlogongdistpos.
    ''' </summary>
    Private Sub LoadDistrictDropdown()
        Dim STRng As String = Nothing
        Dim SBLong As New System.Text.StringBuilder
        Dim INValue As Integer
        Dim cmbDistForRpts As TELTANORSystem.GUI.Controls.TELTANORComboBox = Me.qcmbDistrict
        cmbDistForRpts.Items.Clear()
        '
        'load district combo box with appropriate district Names and numbers
        '
        For Each l_KVP_OBJ As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In _DistrictDictionary
            Dim districtNo As String

            districtNo = CType(l_KVP_OBJ.Value, Databases.PERPAY.DISTRICT).No

            ' Captures the logged-on district's name even when that district is not allowed, so it
            ' can serve as a fallback entry below. If UserDiNo is not in the dictionary,
            ' holdLDistrictName keeps whatever it held before.
            If districtNo = UserDiNo Then holdLDistrictName = CType(l_KVP_OBJ.Value, Databases.PERPAY.DISTRICT).Name

            If IsDistrictAllowed(districtNo) Then 'determine if the district is allowed for drop down
                STRng = districtNo & " - " & CType(l_KVP_OBJ.Value, Databases.PERPAY.DISTRICT).Name
                ' Skips exact duplicates, so two records with the same number and name give one
                ' entry.
                If cmbDistForRpts.Items.Contains(STRng) = False Then
                    cmbDistForRpts.Items.Add(STRng)
                End If
            End If
        Next
        ' When filtering left nothing, the logged-on district is added so the combo is never
        ' empty.
        If cmbDistForRpts.Items.Count = 0 Then cmbDistForRpts.Items.Add(UserDiNo & " - " & holdLDistrictName)
        INValue = -1
        'allow default to set correct district that is logged onto rather than first in dropdown
        For I As Integer = 0 To cmbDistForRpts.Items.Count - 1
            ' This compares the district number before the " - " of each entry with UserDiNo, so
            ' district numbers of any length match only their own entry.
            If CStr(cmbDistForRpts.Items.Item(I)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                cmbDistForRpts.SelectedIndex = I
                INValue = I
                _intholdlogongdistpos = I
                Exit Sub
            End If
        Next
        ' The logged-on district was filtered out while others were allowed. It is appended at the
        ' end, and the loop below finds and selects that new last entry.
        If INValue < 0 Then
            cmbDistForRpts.Items.Add(UserDiNo & " - " & holdLDistrictName)

            For I As Integer = 0 To cmbDistForRpts.Items.Count - 1
                If CStr(cmbDistForRpts.Items.Item(I)).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    cmbDistForRpts.SelectedIndex = I
                    INValue = I
                    _intholdlogongdistpos = I
                    Exit Sub
                End If
            Next
        End If
        cmbDistForRpts = Nothing
    End Sub

    ''' <summary>
    ''' Enter (key value 13) while the current column is column 0 opens the account lookup; any
    ''' exception from the lookup is swallowed.
    ''' </summary>
    Private Sub grdMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMain.KeyDown
        If e.KeyValue = 13 AndAlso Me.grdMain.ColIndex = Me.grdMain.Columns(0).Index Then
            Try
                Me.LaunchAccountLookup()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' A mouse click does the same as Enter when the current column is column 0, again discarding
    ''' any exception.
    ''' </summary>
    Private Sub grdMain_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseClick
        Try
            If Me.grdMain.ColIndex = Me.grdMain.Columns(0).Index Then
                Me.LaunchAccountLookup()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' BeginInvoke queues UpdateClipText on the control's UI thread and returns at once; DoEvents
    ''' then pumps pending messages so the queued update can run before this method returns.
    ''' </summary>
    Private Sub UpdateAccountClass(ByVal clipText As String)
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), clipText)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Rebuilds the account control from CurrentDistRecord before setting ClipText, so the account
    ''' is formatted with the current district's field layout. The value comes from
    ''' GLLookupWrapper.AccountReturned and lands in column 1 of the current row.
    ''' </summary>
    Private Sub UpdateClipText(ByVal clipText As String)
        SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)
        Me.internalAcctControl.ClipText = GLLookupWrapper.AccountReturned
        Me.grdMain.SetCellValue(1, Me.grdMain.GetCurrentRow, Me.internalAcctControl.FormattedText)
    End Sub

    ''' <summary>
    ''' Copies a district's account layout onto the account control: first the field count, then
    ''' each field's length, delimiter and numeric flag, then the title and data name. Setup is
    ''' called last, once all of these are set.
    ''' </summary>
    Friend Sub SetUpAccountDataEntry(ByRef actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass, _
                                            ByVal Districtin As Databases.GLDSYS.DISTRICT)

        ' Any failing statement is skipped and the next one runs, so a bad district value leaves
        ' that one property unchanged instead of raising an error.
        On Error Resume Next
        actin.FldCount = Districtin.AcNoFields
        For accountfieldcountervar As Integer = 0 To Districtin.AcNoFields - 1
            actin.FldLen(accountfieldcountervar) = Districtin.AcFieldLen(accountfieldcountervar)
            ' CChar keeps only the first character of the delimiter string.
            actin.FldDelimiter(accountfieldcountervar) = CChar(Districtin.AcFieldDelim(accountfieldcountervar))
            ' A field is numeric only when its type is exactly N.
            actin.FldNumeric(accountfieldcountervar) = CBool(IIf(Districtin.AcFieldType(accountfieldcountervar) = "N", True, False))
        Next
        actin.AcctTitle = Districtin.AcctTitle
        actin.AllowLookUp = False
        ' Both numbers are zero-padded to at least two digits: district 7 with year 2024 gives
        ' AccountEntryList072024. A non-numeric No or UserYear makes CInt fail, and this line is
        ' skipped.
        actin.DataName = "AccountEntryList" & String.Format("{0:00}", CInt(Districtin.No)) & String.Format("{0:00}", CInt(UserYear))
        actin.Setup()

    End Sub

    ''' <summary>
    ''' Builds the class-type choices once and binds ten range-type combos and the use-class combo,
    ''' each to its own copy of the table, plus the employee list combo.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Dim hardCodeDT As DataTable
        Dim hardCodeDR As DataRow

        hardCodeDT = Me.dtClassType1
        ' Adds the columns to dtClassType1 itself, so a second call would fail on duplicate column
        ' names.
        hardCodeDT.Columns.Add("Value")
        hardCodeDT.Columns.Add("Description")
        hardCodeDR = hardCodeDT.NewRow
        ' The blank first row lets each combo start with no class type chosen.
        hardCodeDR.Item("Value") = ""
        hardCodeDR.Item("Description") = ""
        hardCodeDT.Rows.Add(hardCodeDR)

        hardCodeDR = hardCodeDT.NewRow
        hardCodeDR.Item("Value") = "1"
        hardCodeDR.Item("Description") = "1 - Current"
        hardCodeDT.Rows.Add(hardCodeDR)

        hardCodeDR = hardCodeDT.NewRow
        hardCodeDR.Item("Value") = "2"
        hardCodeDR.Item("Description") = "2 - Previous"
        hardCodeDT.Rows.Add(hardCodeDR)

        hardCodeDR = hardCodeDT.NewRow
        hardCodeDR.Item("Value") = "3"
        hardCodeDR.Item("Description") = "3 - Model"
        hardCodeDT.Rows.Add(hardCodeDR)

        hardCodeDR = hardCodeDT.NewRow
        hardCodeDR.Item("Value") = "4"
        hardCodeDR.Item("Description") = "4 - Model/Current"
        hardCodeDT.Rows.Add(hardCodeDR)

        ' Each combo gets a separate copy because combos bound to the same DataTable share one
        ' currency position in WinForms, so choosing a value in one would change the others.
        Me.dtClassType2 = hardCodeDT.Copy
        Me.dtClassType3 = hardCodeDT.Copy
        Me.dtClassType4 = hardCodeDT.Copy
        Me.dtClassType5 = hardCodeDT.Copy
        Me.dtClassType6 = hardCodeDT.Copy
        Me.dtClassType7 = hardCodeDT.Copy
        Me.dtClassType8 = hardCodeDT.Copy
        Me.dtClassType9 = hardCodeDT.Copy
        Me.dtClassType10 = hardCodeDT.Copy

        Me.dtHonorClass = hardCodeDT.Copy()
        ' Only the local reference is dropped; dtClassType1 still holds the table.
        hardCodeDT = Nothing

        With Me.qcmbRangeType1
            .DataSource = Me.dtClassType1
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType2
            .DataSource = Me.dtClassType2
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType3
            .DataSource = Me.dtClassType3
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType4
            .DataSource = Me.dtClassType4
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType5
            .DataSource = Me.dtClassType5
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType6
            .DataSource = Me.dtClassType6
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType7
            .DataSource = Me.dtClassType7
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType8
            .DataSource = Me.dtClassType8
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType9
            .DataSource = Me.dtClassType9
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbRangeType10
            .DataSource = Me.dtClassType10
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        With Me.qcmbUseClass
            .DataSource = Me.dtHonorClass
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With

        ' _dtEmployeeList must already have Value and Description columns for these member names
        ' to bind.
        With Me.cmbEmployeeList
            .DataSource = _dtEmployeeList
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""

        End With

    End Sub

    ''' <summary>
    ''' Each picker button opens a non-modal frmMasterFileSelect for ACA100 with its own category
    ''' string and passes it the report form.
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "pay code", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    ''' <summary>
    ''' Same pattern for the field category; this handler has no Handles clause.
    ''' </summary>
    Private Sub qbttnField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "field", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnPaySched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySched.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "pay schedule", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnExcludePayTypeFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnExcludePayTypeFrom.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "pay type exclude", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "bargaining unit", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnEmpType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnEmpType.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "Emp Type", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnPayTypeExclude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayTypeExclude.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "pay type2", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnPayType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayType.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "pay type", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub

    Private Sub qbttnStaDed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnStaDed.Click
        Dim frmMasterFile As frmMasterFileSelect = New frmMasterFileSelect("aca100", "Sta Ded", "")
        frmMasterFile._frmReport = My.Forms.frmReport
        frmMasterFile.Show()
    End Sub



    ''' <summary>
    ''' Builds the server request in msgSend: an 80-character header followed by the output of
    ''' GetData. With Client, Nyr and Nsd at their padded widths, the header fields are log type at
    ''' 0-1, district at 2-4, year at 5-8, site at 9-12, spaces at 13-49 and program at 50-79.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim ACA100_loopCounter As String
        Dim Nyr As String
        Dim Nsd As String
        Dim tdf As String
        Dim ACA100FillVar As Integer

        Dim Logtype As String
        Dim Client As String
        Dim pgm As String

        Logtype = "00"
        ' PadLeft only widens, so a value longer than its width is kept whole and shifts every
        ' later field.
        Client = UserDiNo.PadLeft(3, "0"c)
        Nyr = UserYear.PadLeft(4, "0"c)
        Nsd = UserSite.PadLeft(4, "0"c)
        ' The program field is 30 characters; the ACA900 variant has the same length, so the
        ' layout after it does not move.
        pgm = "aca100st.!pjsch.!pact         "

        If _MySocketProxy.ServerDataType = "QDBI" Then
            ' As a shared method it reaches the control through the form's default instance.
            ' ACA900 is sent only on QDBI, with a non-empty permission and the ACA900 row's column
            ' 2 cell checked.
            If My.Forms.frmReport.ACA100._usersecACA900 <> "" Then
                If CBool(My.Forms.frmReport.ACA100.qgrdReport.Item(2, 2).Value) = True Then pgm = "aca900st.!pjsch.!pact         "
            End If
        End If

        tdf = ""
        ACA100FillVar = 1  'Start at 1 since account is filled
        ' Each pass adds one space, and the loop stops when the counter reaches 38: counter values
        ' 1 through 37 give 37 spaces.
        Do
            tdf = tdf & " "
            ACA100FillVar = ACA100FillVar + 1
        Loop While ACA100FillVar < 38

        ACA100_loopCounter = My.Forms.frmReport.ACA100.GetData

        msgSend = Logtype & Client & Nyr & Nsd & tdf & pgm & ACA100_loopCounter

    End Sub

End Class
