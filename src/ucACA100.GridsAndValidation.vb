' Builds the pieces behind a report setup control: fixed-width text fragments for report rows,
' field sort keys, field ranges and dates; setup and clearing of the account, class and report
' grids and the many numbered text boxes; and key and cell filters that keep entries numeric.
' LoadFieldList fills _dtFieldData from the current district's sixteen account field slots.
' GetSortValue and GetFieldRange later turn a mnemonic into its 1-based row position in that
' table, so the table must be loaded before they are called. SetupGridAcct, run from
' FormatMainGrid, builds _strDefaultAcct, which LoadGrid then writes into each of its ten rows.
' LaunchAccountLookup opens the account lookup and starts a background worker that polls for the
' chosen account and hands it to UpdateAccountClass.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucACA100
    Inherits System.Windows.Forms.UserControl

#Region "FUNCTIONS"
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)

    ''' <summary>
    ''' Builds one report row as text: a Y/N flag from column 2, then columns 3, 4 and 5 at widths
    ''' 30, 3 and 30. An empty cell is filled with spaces of the same width passed to the
    ''' fixed-length helper, so each field keeps its offset whether or not the cell has a value.
    ''' </summary>
    Private Function GetReportRowValue(ByVal intIDX As Integer) As String
        Dim retVal As New System.Text.StringBuilder
        ' A missing flag counts as "N", the same as an unchecked one.
        If Not qgrdReport.Item(2, intIDX).Value Is Nothing Then
            If CBool(qgrdReport.Item(2, intIDX).Value) = True Then
                retVal.Append("Y")
            Else
                retVal.Append("N")
            End If
        Else
            retVal.Append("N")
        End If
        If qgrdReport.Item(3, intIDX).Value IsNot Nothing Then
            retVal.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(qgrdReport.Item(3, intIDX).Value.ToString(), 30, " "c, True))
        Else
            retVal.Append(Space(30))
        End If
        If qgrdReport.Item(4, intIDX).Value IsNot Nothing Then
            retVal.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(qgrdReport.Item(4, intIDX).Value.ToString(), 3, " "c, True))
        Else
            retVal.Append(Space(3))
        End If
        If qgrdReport.Item(5, intIDX).Value IsNot Nothing Then
            retVal.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(qgrdReport.Item(5, intIDX).Value.ToString(), 30, " "c, True))
        Else
            retVal.Append(Space(30))
        End If
        Return retVal.ToString()
    End Function

    ''' <summary>
    ''' Returns the mnemonic's 1-based row number in _dtFieldData as two digits, for example "03"
    ''' for the third row, or "00" when no row matches. The first matching row wins. The number is
    ''' the row order, not the stored Position, so a blank field slot earlier in the district record
    ''' moves later fields up by one.
    ''' </summary>
    Private Function GetSortValue(ByVal entry As String) As String
        For intIDX As Integer = 0 To _dtFieldData.Rows.Count - 1
            If entry = _dtFieldData.Rows(intIDX)("Mnemonic").ToString Then
                Return (intIDX + 1).ToString().PadLeft(2, "0"c)
            End If
        Next
        Return "00"
    End Function

    ''' <summary>
    ''' Produces 18 characters: the two-digit position as in GetSortValue, then the from and to
    ''' values, each zero-padded on the left to the field's Length and then fitted to 8. For a field
    ''' of length 4 in row 2, the values "12" and "345" become "02", then "0012", then "0345", each
    ''' brought to 8. PadLeft never shortens a value already longer than Length.
    ''' </summary>
    Private Function GetFieldRange(ByVal entry As String, ByVal rangeFrom As String, ByVal rangeTo As String) As String
        For intIDX As Integer = 0 To _dtFieldData.Rows.Count - 1
            If entry = _dtFieldData.Rows(intIDX)("Mnemonic").ToString Then
                Return (intIDX + 1).ToString().PadLeft(2, "0"c) & TELTANORNetBase.CoreRoutines.GetFixedLengthString(rangeFrom.PadLeft(CInt(_dtFieldData.Rows(intIDX)("Length").ToString()), "0"c), 8, " "c, True) & TELTANORNetBase.CoreRoutines.GetFixedLengthString(rangeTo.PadLeft(CInt(_dtFieldData.Rows(intIDX)("Length").ToString()), "0"c), 8, " "c, True)
            End If
        Next
        ' No match still returns 18 characters, so any text built after this piece stays aligned.
        Return "00" & Space(16)
    End Function

    ''' <summary>
    ''' Returns the date as yyyyMMdd, padding single-digit months and days with a zero (month 3
    ''' gives "03"). The sentinel date in the comparison gives eight spaces instead, the same width
    ''' as a real date.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim strDate As String = ""

        If (myDate = #12/31/1899#) Then
            strDate = "        "
        Else
            'Year
            strDate = strDate & myDate.Year.ToString()

            'Month
            If myDate.Month.ToString().Length < 2 Then
                strDate = strDate & "0" & myDate.Month.ToString()
            Else
                strDate = strDate & myDate.Month.ToString()
            End If

            'Day
            If myDate.Day.ToString().Length < 2 Then
                strDate = strDate & "0" & myDate.Day.ToString()
            Else
                strDate = strDate & myDate.Day.ToString()
            End If
        End If

        Return strDate
    End Function

    ''' <summary>
    ''' Clears only the tab that is showing. Index 0 also puts the district list back to the
    ''' position held in _intholdlogongdistpos. Index 1 refills the ten default account rows. Index
    ''' 2 rebuilds both the class grid and the report grid.
    ''' </summary>
    Public Sub ClearField()
        Select Case Me.tabctrlReports.SelectedIndex
            Case 0 'main screen
                ClearControls2(TabPage1.Controls)
                ClearControls2(Me.grpExclude.Controls)
                qcmbDistrict.SelectedIndex = _intholdlogongdistpos
            Case 1 'accounts
                ClearControls2(TabPage2.Controls)
                cmbEmployeeList.SelectedValue = ""
                LoadGrid()
                UcMFAccountFields1.ClearField()
            Case 2 'reports
                ClearControls2(tabSSN.Controls)
                SetupGrid()
                SetupGridReports()
        End Select

    End Sub

    ''' <summary>
    ''' Clears one named group; an unknown key does nothing. The MasterFile loops depend on exact
    ''' counts and names: 15 each of BU, EmpType and PayCode, 16 PayType, 12 each of PaySched and
    ''' StaDed, 10 class ranges, 10 pay type ranges and 20 exclusions. Each name must exist under
    ''' its parent, because Controls returns Nothing for an unknown name and setting Text on it then
    ''' throws.
    ''' </summary>
    Public Sub ClearField(ByVal strFieldType As String)
        Select Case strFieldType
            Case "SSN"
                qtxtSSN1.Text = ""
                qtxtSSN2.Text = ""
                qtxtSSN3.Text = ""
                qtxtSSN4.Text = ""
                qtxtSSN5.Text = ""
                qtxtSSN6.Text = ""
                qtxtSSN7.Text = ""
                qtxtSSN8.Text = ""
                qtxtSSN9.Text = ""
                qtxtSSN10.Text = ""
                qtxtSSN11.Text = ""
                qtxtSSN12.Text = ""
                qtxtSSN13.Text = ""
                qtxtSSN14.Text = ""
                qtxtSSN15.Text = ""
                qtxtSSN16.Text = ""
                qtxtSSN17.Text = ""
                qtxtSSN18.Text = ""
                qtxtSSN19.Text = ""
                qtxtSSN20.Text = ""
                cmbEmployeeList.SelectedValue = ""
            Case "MasterFile"
                For intIDX As Integer = 1 To 15
                    DirectCast(TabPage1.Controls("qtxtBU" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next
                For intIDX As Integer = 1 To 15
                    DirectCast(TabPage1.Controls("qtxtEmpType" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next
                For intIDX As Integer = 1 To 15
                    DirectCast(TabPage1.Controls("qtxtPayCode" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next
                For intIDX As Integer = 1 To 16
                    DirectCast(TabPage1.Controls("qtxtPayType" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next

                For intIDX As Integer = 1 To 12
                    DirectCast(TabPage1.Controls("qtxtPaySched" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next

                For intIDX As Integer = 1 To 12
                    DirectCast(TabPage1.Controls("qtxtStaDed" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next

                For intIDX As Integer = 1 To 10
                    DirectCast(TabPage1.Controls("qtxtClassFrom" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                    DirectCast(TabPage1.Controls("qtxtClassTo" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                    DirectCast(TabPage1.Controls("qcmbRangeType" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORComboBox).SelectedValue = ""
                Next

                For intIDX As Integer = 1 To 10
                    DirectCast(Me.grpExclude.Controls.Item("qtxtPayTypeRangeFrom" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                    DirectCast(Me.grpExclude.Controls.Item("qtxtPayTypeRangeTo" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next
                For intIDX As Integer = 1 To 20
                    DirectCast(Me.grpExclude.Controls.Item("qtxtPayTypeExc" & intIDX.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                Next

            Case "ClassGrid"
                SetupGrid()
            Case "Account"
                LoadGrid()
            Case "Fields"
                UcMFAccountFields1.ClearField()
            Case "Reports"
                SetupGridReports()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on SelectedIndexChanged and picks by tab name, so renaming a tab page silently stops
    ''' its case from matching. Each case shows only the clear commands that belong to that tab.
    ''' Each toolbar button and its menu item are always set together so the two stay in step.
    ''' </summary>
    Private Sub tabctrlReports_TabIndexChanged(sender As Object, e As System.EventArgs) Handles tabctrlReports.SelectedIndexChanged
        Select Case Me.tabctrlReports.SelectedTab.Name
            Case "TabPage1"
                With frmReport
                    .tsbClearBenefits.Visible = False
                    .mnuClearBenefits.Visible = False
                    .tsbClearOtherAccounts.Visible = False
                    .mnuClearOtherAccounts.Visible = False
                    .tsbClearOtherAll.Visible = False
                    .mnuClearOtherAll.Visible = False
                    .tsbClearOtherSSN.Visible = False
                    .mnuClearOtherSSN.Visible = False
                    frmReport.mnuClearReports.Visible = False
                    frmReport.tsbClearReports.Visible = False
                    .mnuClearFiles.Visible = True
                    .tsbClearFiles.Visible = True
                End With

            Case "TabPage2"
                With frmReport
                    .tsbClearBenefits.Visible = True
                    .mnuClearBenefits.Visible = True
                    .tsbClearOtherAccounts.Visible = False
                    .mnuClearOtherAccounts.Visible = False
                    .tsbClearOtherAll.Visible = True
                    .mnuClearOtherAll.Visible = True
                    .tsbClearOtherSSN.Visible = True
                    .mnuClearOtherSSN.Visible = True
                    frmReport.mnuClearReports.Visible = False
                    frmReport.tsbClearReports.Visible = False
                    .mnuClearFiles.Visible = False
                    .tsbClearFiles.Visible = False
                End With

            Case "tabSSN"
                With frmReport
                    .tsbClearBenefits.Visible = False
                    .mnuClearBenefits.Visible = False
                    .tsbClearOtherAccounts.Visible = True
                    .mnuClearOtherAccounts.Visible = True
                    .tsbClearOtherAll.Visible = False
                    .mnuClearOtherAll.Visible = False
                    .tsbClearOtherSSN.Visible = False
                    .mnuClearOtherSSN.Visible = False
                    .mnuClearFiles.Visible = False
                    .tsbClearFiles.Visible = False
                    frmReport.mnuClearReports.Visible = True
                    frmReport.tsbClearReports.Visible = True
                End With

        End Select
    End Sub

    ''' <summary>
    ''' DoEvents lets the status text paint before the lookup setup starts. The wrapper is given the
    ''' session, district, year and site, plus a data name built from the district and year.
    ''' </summary>
    Private Sub LaunchAccountLookup()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        frmMain.DisplayStatus("Loading account lookup")
        System.Windows.Forms.Application.DoEvents()
        GLLookupWrapper.DontReturnAcct = False
        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite
        GLLookupWrapper.DATAName = "AccountEntryList" & TELTANORClass.UserDiNo & TELTANORClass.UserYear

        ' A nonzero result from InitLookup is treated as the lookup already being open. The
        ' message is shown and the jump to Done still resets the status and cursor.
        If GLLookupWrapper.InitLookup() <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
            GoTo Done
        End If
        Try
            Call frmMain.DisplayStatus("")
            GLLookupWrapper.ShowLookUp(Nothing)
            ' The worker is started only when idle, so a second lookup while one is waiting adds
            ' no second poller.
            If BackgroundWorker2.IsBusy <> True Then
                BackgroundWorker2.RunWorkerAsync()
            End If

        Catch ex As Exception
            'do nothing
        End Try

Done:
        Call frmMain.DisplayStatus("")
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It checks AccountReturned every 100 ms until it gets non-blank
    ''' text and then passes that text to UpdateAccountClass. It does not stop until that happens.
    ''' Any exception ends the work silently.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Dim strAcctReturned As String = ""
            While strAcctReturned.Trim.Length <= 0
                strAcctReturned = GLLookupWrapper.AccountReturned
                Threading.Thread.Sleep(100)
            End While

            UpdateAccountClass(strAcctReturned)
        Catch ex As Exception
        End Try
    End Sub

#Region "DISPLAY FUNCTIONS"

    ''' <summary>
    ''' Rebuilds _dtFieldData and the field list box from the current district record. It runs only
    ''' when a district was found; otherwise both are left with no rows. Slots with a blank field id
    ''' are skipped, so row order follows slot order among the non-blank slots, which is what
    ''' GetSortValue and GetFieldRange count. A field id missing from dctMFieldMaster still gets a
    ''' row and a list entry, but with an empty mnemonic.
    ''' </summary>
    Private Sub LoadFieldList()
        With _dtFieldData
            .Clear()
            .Columns.Add("Position", Type.GetType("System.Int16"))
            .Columns.Add("Mnemonic", Type.GetType("System.String"))
            .Columns.Add("Length", Type.GetType("System.Int16"))

            Me.qlstBxFields.Items.Clear()
            If _booDistrictFound Then
                Dim drNewField As DataRow
                Dim strMnem As String
                Dim intField As Integer
                For intField = 0 To 15
                    strMnem = ""
                    If CurrentDistRecord.AcFieldId(intField).Trim <> "" Then
                        If dctMFieldMaster.ContainsKey(CurrentDistRecord.AcFieldId(intField).Trim) Then
                            Dim _FieldMaster = dctMFieldMaster(CurrentDistRecord.AcFieldId(intField).Trim)
                            Dim dctFieldMaster As Databases.GLDSYS.M_FIELD_MASTER
                            dctFieldMaster = _FieldMaster
                            strMnem = dctFieldMaster.FieldMnemonic
                        End If

                        ' The list entry reads mnemonic, then "=", then the untrimmed field id.
                        Me.qlstBxFields.Items.Add(strMnem & "=" & CurrentDistRecord.AcFieldId(intField))
                        drNewField = _dtFieldData.NewRow
                        drNewField("Position") = intField
                        drNewField("Mnemonic") = strMnem
                        drNewField("Length") = CurrentDistRecord.AcFieldLen(intField)
                        _dtFieldData.Rows.Add(drNewField)
                    End If
                Next

                ' The same table object is handed to the account fields control, so both read the
                ' same rows.
                UcMFAccountFields1.CurrDataTable = _dtFieldData

            End If
        End With
    End Sub
#End Region

#Region "MAIN SCREEN"
    ''' <summary>
    ''' Column order matters: the lookup column must be index 0 and the account column index 1.
    ''' grdMain_Paint and LoadGrid address them by those indexes. The function always returns an
    ''' empty string.
    ''' </summary>
    Private Function FormatMainGrid() As String
        Dim Txt As String = ""
        With grdMain
            .GridFont = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            .HeaderFont = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .Columns.Add(_LookupCol)
            .Columns.Item(0).Name = "AcctLookup"
            .Columns.Item(0).HeaderText = ""
            .Columns("AcctLookup").Width = 20
            .Columns("AcctLookup").ReadOnly = False
            .Columns("AcctLookup").Visible = True
            .Columns("AcctLookup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Runs before the account column is added. It also sets _strDefaultAcct, which
            ' LoadGrid needs.
            SetupGridAcct()
            .Columns.Add(_AcctCol)
            .Columns.Item(1).Name = "Account"
            If _booDistrictFound = False Then
                .Columns.Item(1).HeaderText = "Account"
            Else
                ' The header takes the district's account title. grdMain_Paint widens the column
                ' if this title measures wider than 300.
                .Columns.Item(1).HeaderText = CurrentDistRecord.AcctTitle
            End If
            .Columns("Account").Width = 300
            .Columns("Account").Visible = True
            .Columns("Account").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Account").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With

        Return Txt
    End Function

    ''' <summary>
    ''' Sets up the grid's account parser one field at a time from the district record. Each field
    ''' gets its length and delimiter, a "?" fill, and is numeric unless its type is "A" in either
    ''' case. Setup is called only after every property is set. _strDefaultAcct becomes one "?" per
    ''' character across all fields; lengths 3 and 4 give seven.
    ''' </summary>
    Private Sub SetupGridAcct()
        With grdMain
            .GlobalAccountClass.ClearAcctInfo()
            .GlobalAccountClass.AllowQuestionMark = True
            .GlobalAccountClass.AllowLookUp = False
            .GlobalAccountClass.AllowDropList = False
            .GlobalAccountClass.FldCount = CurrentDistRecord.AcNoFields
            _strDefaultAcct = ""

            Dim intField As Integer
            For intField = 0 To CurrentDistRecord.AcNoFields - 1
                .GlobalAccountClass.FldLen(intField) = CurrentDistRecord.AcFieldLen(intField)
                Dim i As Integer
                For i = 1 To CurrentDistRecord.AcFieldLen(intField)
                    _strDefaultAcct = _strDefaultAcct & "?"
                Next
                .GlobalAccountClass.FldDelimiter(intField) = CurrentDistRecord.AcFieldDelim(intField)
                .GlobalAccountClass.FldDefaultFillChar(intField) = "?"
                If UCase(CurrentDistRecord.AcFieldType(intField)) = "A" Then
                    .GlobalAccountClass.FldNumeric(intField) = False
                Else
                    .GlobalAccountClass.FldNumeric(intField) = True
                End If
            Next
            Dim strPreSet As String = ""
            ' The preset is all spaces, as long as the district's account class length.
            strPreSet = strPreSet.PadRight(CurrentDistRecord.AcctclassLen, " "c)
            .GlobalAccountClass.FldPresetAllFields = strPreSet
            .GlobalAccountClass.Setup()
            .GlobalGLDSYSDistrict = CurrentDistRecord
        End With 'grid
        SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)

    End Sub
    ''' <summary>
    ''' Always gives exactly ten rows. Each row's account cell is the default all-"?" account,
    ''' formatted by internalAcctControl, so SetupGridAcct must have run first.
    ''' </summary>
    Private Sub LoadGrid()
        grdMain.ClearGrid() 'clear the grid 
        Dim intRowIDX As Integer
        For intRowIDX = 0 To 9
            grdMain.AddRow()
            grdMain.SetCellValue(1, intRowIDX, internalAcctControl.FormatAcct(_strDefaultAcct))
        Next intRowIDX
    End Sub

#End Region

#Region "VALIDATION"
    Private Sub txtRange_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtPayCode1.KeyPress, qtxtPayCode2.KeyPress, qtxtPayCode3.KeyPress, qtxtPayCode4.KeyPress, qtxtPayCode5.KeyPress, qtxtPayCode6.KeyPress, qtxtPayCode7.KeyPress, qtxtPayCode8.KeyPress, qtxtPayCode9.KeyPress, qtxtPayCode10.KeyPress, qtxtPayCode11.KeyPress, qtxtPayCode12.KeyPress, qtxtPayCode13.KeyPress, qtxtPayCode14.KeyPress, qtxtPayCode15.KeyPress, qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress, qtxtBU6.KeyPress, qtxtBU7.KeyPress, qtxtBU8.KeyPress, qtxtBU9.KeyPress, qtxtBU10.KeyPress, qtxtBU11.KeyPress, qtxtBU12.KeyPress, qtxtBU13.KeyPress, qtxtBU14.KeyPress, qtxtBU15.KeyPress
        ' Only digits and backspace (character 8) are typed. Any other key has its character
        ' blanked.
        If Not Char.IsDigit(e.KeyChar) And Not Asc(e.KeyChar) = 8 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Unhooks itself from the timeout event, ignoring any error in doing so. It then clears both
    ''' busy flags, so both read False after a timeout.
    ''' </summary>
    Private Sub HandleTimeout(sender As Object)
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        _IsSearching = False
        _IsProcessing = False
    End Sub

#End Region

#End Region

#Region "ACCOUNT SCREEN"
    ''' <summary>
    ''' Runs on every paint. It measures the account header in the same 9-point Courier New used by
    ''' the grid. If the text is wider than the 300 set in FormatMainGrid, the column grows to fit
    ''' and the grid is resized to the two columns plus the row headers plus 2. For a header that
    ''' measures 340, the grid becomes 20 + 340 + 25 + 2 = 387. The column only ever grows here.
    ''' </summary>
    Private Sub grdMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles grdMain.Paint
        Using myFont As New Font("Courier New", 9)
        Dim sz As New SizeF
        sz = e.Graphics.MeasureString(grdMain.Columns(1).HeaderText, myFont)
        If CInt(sz.Width) > 300 Then
            grdMain.Columns("Account").Width = CInt(sz.Width)
            grdMain.Width = grdMain.Columns(0).Width + grdMain.Columns(1).Width + grdMain.RowHeadersWidth + 2
        End If
        End Using
    End Sub
#End Region

#Region "OTHER ACCOUNTS"


    ''' <summary>
    ''' Only column 1 is checked here. Columns 0 and 2 rely on the key filter and the two-character
    ''' limit. Setting Cancel keeps the user in the cell until the value is accepted.
    ''' </summary>
    Private Sub qgrdClass_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles qgrdClass.CellValidating
        If e.ColumnIndex = 1 Then
            Try
                ' Hours/Day is capped at 99.99. Text that is not a number fails CDbl and is
                ' refused in the catch, unless the cell is empty.
                If CDbl(e.FormattedValue) > 99.99 Then
                    frmReport.DisplayMsg("Hours/Day may not be greater than 99.99.")
                    e.Cancel = True
                End If

            Catch
                If e.FormattedValue IsNot Nothing AndAlso e.FormattedValue.ToString.Length > 0 Then
                    frmReport.DisplayMsg("Hours/Day must be a number.")
                    e.Cancel = True
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs after a value is accepted and is skipped for empty cells. Columns 0 and 2 are padded to
    ''' two digits ("5" becomes "05"), and column 1 is shown with two decimals ("7.5" becomes
    ''' "7.50").
    ''' </summary>
    Private Sub qgrdClass_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdClass.CellValidated

        If Not Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing AndAlso Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Length > 0 Then
            Select Case e.ColumnIndex
                Case 0, 2
                    Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value = Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value.ToString.PadLeft(2, "0"c)
                Case 1
                    Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value = FormatNumber(Me.qgrdClass.Item(e.ColumnIndex, e.RowIndex).Value.ToString, 2)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' The handler is removed before it is added so that a reused editing control never gets it
    ''' twice. The limits are 2 characters for columns 0 and 2 and 5 for column 1, which is enough
    ''' for "99.99". If the editor is not a TextBox, tb is Nothing and the catch ignores the error
    ''' this causes.
    ''' </summary>
    Private Sub qgrdClass_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles qgrdClass.EditingControlShowing
        Try
            Dim tb As New TextBox
            tb = TryCast(Me.qgrdClass.EditingControl, TextBox)
            RemoveHandler tb.KeyPress, AddressOf Grid_KeyPress
            Select Case Me.qgrdClass.GetCurrentColumn
                Case 0
                    tb.MaxLength = 2
                    AddHandler tb.KeyPress, AddressOf Grid_KeyPress
                Case 1
                    tb.MaxLength = 5
                    AddHandler tb.KeyPress, AddressOf Grid_KeyPress
                Case 2
                    tb.MaxLength = 2
                    AddHandler tb.KeyPress, AddressOf Grid_KeyPress
            End Select
        Catch
            'do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Allows digits and backspace. A decimal point is allowed only while column 1 is current;
    ''' every other key has its character blanked.
    ''' </summary>
    Private Sub Grid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) And Not Asc(e.KeyChar) = 8 AndAlso (Not Me.qgrdClass.GetCurrentColumn = 1 _
            Or e.KeyChar <> ".") Then
            e.KeyChar = ""
        End If
    End Sub
#End Region

#Region "SSN SCREEN"
    ''' <summary>
    ''' Applies the same digits-and-backspace filter to the class range boxes and the twenty SSN
    ''' boxes.
    ''' </summary>
    Private Sub qtxtClassFrom1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtClassFrom1.KeyPress, qtxtClassFrom2.KeyPress, qtxtClassFrom3.KeyPress, qtxtClassFrom4.KeyPress, qtxtClassFrom5.KeyPress, qtxtClassFrom6.KeyPress, qtxtClassFrom7.KeyPress, qtxtClassFrom8.KeyPress, qtxtClassFrom9.KeyPress, qtxtClassFrom10.KeyPress, qtxtClassTo1.KeyPress, qtxtClassTo2.KeyPress, qtxtClassTo3.KeyPress, qtxtClassTo4.KeyPress, qtxtClassTo5.KeyPress, qtxtClassTo6.KeyPress, qtxtClassTo7.KeyPress, qtxtClassTo8.KeyPress, qtxtClassTo9.KeyPress, qtxtClassTo10.KeyPress, qtxtSSN1.KeyPress, qtxtSSN2.KeyPress, qtxtSSN3.KeyPress, qtxtSSN4.KeyPress, qtxtSSN5.KeyPress, qtxtSSN6.KeyPress, qtxtSSN7.KeyPress, qtxtSSN8.KeyPress, qtxtSSN9.KeyPress, qtxtSSN10.KeyPress, qtxtSSN11.KeyPress, qtxtSSN12.KeyPress, qtxtSSN13.KeyPress, qtxtSSN14.KeyPress, qtxtSSN15.KeyPress, qtxtSSN16.KeyPress, qtxtSSN17.KeyPress, qtxtSSN18.KeyPress, qtxtSSN19.KeyPress, qtxtSSN20.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Asc(e.KeyChar) = 8 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Once a non-empty threshold is accepted, it is rewritten with two decimals. An empty box is
    ''' left as it is.
    ''' </summary>
    Private Sub qtxtThreshold_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtThreshold.Validated
        If Not Me.qtxtThreshold.Text Is Nothing AndAlso Me.qtxtThreshold.Text.Length > 0 Then
            Me.qtxtThreshold.Text = FormatNumber(Me.qtxtThreshold.Text, 2)
        End If
    End Sub


#End Region

End Class
