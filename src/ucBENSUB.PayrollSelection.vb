Partial Public Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    Dim arrayDisNo(100) As String
    Dim arrayDisName(100) As String
    Dim userSec As String = ""

    ''' <summary>
    ''' Both flags are cleared by the reply handler, and LoadPayNameField keeps pumping messages
    ''' until both are False.
    ''' </summary>
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    'page 2 retrieval
    Friend retrieve As String = ""
    Dim rowCount As Integer = 0
    Friend changeThirdPage As Boolean = False

    ' this procedure is used to process information that comes back from host.
    ' info from server application app to server is sent back via the strInfo string
    Sub ProcessPage2Retrieval(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim i As Integer
        Dim OldLength As Integer
        Dim NewLength As Integer
        ' The handler is removed before any other work, so it handles one reply and won't fire
        ' again until it is added again.
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval
        Dim j As Integer
        Dim row As String             'RT265 Needed to obtain each row in the grid 
        Dim txtDate As String         'RT265 Needed to format the date

        ' Any status other than "04" is parsed. "04" only resets the pay name combo, and only when
        ' time is 1.
        If MH.strStatus <> "04" Then   ' status 04 is does not exist?
            _IsProcessing = True
            _IsSearching = False
            Dim returnrecord() As String
            j = 0
            ' All records arrive concatenated in element 0 as fixed-width slices. Each branch
            ' below walks that string in steps of NewLength, using j as the offset.
            returnrecord = _HRSCB.Records
            If Not (returnrecord(0) Is Nothing) Then
                If time = 1 Then
                    OldLength = returnrecord(0).Length
                    NewLength = 58
                    ' The reply length must be an exact multiple of 58. For example, 290
                    ' characters gives 5 records. CInt rounds to the nearest whole number rather
                    ' than truncating.
                    rptPayrollSize = CInt(OldLength / NewLength)
                    ' ReDim(n) creates n+1 slots. The loop fills slots 0 to n-1, so the last slot
                    ' stays Nothing.
                    ReDim rptPayroll(rptPayrollSize)
                    ReDim rptPayrollName(rptPayrollSize)
                    For count = 1 To rptPayrollSize
                        rptPayroll(count - 1) = returnrecord(0).Substring(j, NewLength)
                        ' The pay name is the six characters at offset 2 of each record.
                        rptPayrollName(count - 1) = rptPayroll(count - 1).Substring(2, 6)
                        j = j + NewLength
                    Next count
                ElseIf time = 2 Then
                    OldLength = returnrecord(0).Length
                    NewLength = 113
                    ' For example, 565 characters gives 5 records of 113.
                    rptPayrollSize = CInt(OldLength / NewLength)
                    ReDim rptPayroll(rptPayrollSize)
                    ReDim rptPayrollSch(rptPayrollSize)
                    ReDim rptPayrollDsp(rptPayrollSize)
                    ReDim rptPayrollCycle(rptPayrollSize)
                    ReDim rptPayrollClass(rptPayrollSize)
                    ReDim rptPayrollCode(rptPayrollSize)
                    ReDim rptPayrollFlag(rptPayrollSize)

                    ReDim rptPayrollDeferFlag(rptPayrollSize)
                    For count = 1 To rptPayrollSize
                        rptPayroll(count - 1) = returnrecord(0).Substring(j, NewLength)
                        ' The 113-character layout is: flag 0-1, schedule 2-7, display name 8-37,
                        ' cycle 38-39, class 40-42, ten 2-character codes 43-62, and defer flag
                        ' 63.
                        rptPayrollFlag(count - 1) = rptPayroll(count - 1).Substring(0, 2)
                        rptPayrollSch(count - 1) = rptPayroll(count - 1).Substring(2, 6)
                        rptPayrollDsp(count - 1) = rptPayroll(count - 1).Substring(8, 30)
                        rptPayrollCycle(count - 1) = rptPayroll(count - 1).Substring(38, 2)
                        rptPayrollClass(count - 1) = rptPayroll(count - 1).Substring(40, 3)
                        rptPayrollDeferFlag(count - 1) = rptPayroll(count - 1).Substring(63, 1)
                        Dim count2 As Integer = 43
                        For i = 1 To 10
                            ' Appending to a slot that is still Nothing starts from an empty
                            ' string. Each slot ends up as ten codes, each followed by a space, so
                            ' 30 characters with a trailing space, like "AA BB CC ... JJ ".
                            rptPayrollCode(count - 1) &= rptPayroll(count - 1).Substring(count2, 2) & " "
                            count2 = count2 + 2
                        Next i
                        j = j + NewLength

                    Next count
                ElseIf time = 3 Then
                    OldLength = returnrecord(0).Length
                    NewLength = 113
                    rptPayrollSize = CInt(OldLength / NewLength)
                    ' This branch fills only the "2" arrays, so the arrays loaded when time is 2
                    ' are left as they were.
                    ReDim rptPayroll2(rptPayrollSize)
                    ReDim rptPayrollSch2(rptPayrollSize)
                    ReDim rptPayrollDeferFlag2(rptPayrollSize)
                    For count = 1 To rptPayrollSize
                        rptPayroll2(count - 1) = returnrecord(0).Substring(j, NewLength)
                        rptPayrollSch2(count - 1) = rptPayroll2(count - 1).Substring(2, 6)
                        rptPayrollDeferFlag2(count - 1) = rptPayroll2(count - 1).Substring(63, 1)
                        j = j + NewLength
                    Next count
                ElseIf time = 4 Then                                                                                             'RT265 Added ElseIf to occur when a row is selected
                    OldLength = returnrecord(0).Length
                    NewLength = 57
                    rptPayrollSize = CInt(OldLength / NewLength)
                    For count = 1 To rptPayrollSize
                        row = returnrecord(0).Substring(j, NewLength)
                        ' Only rows whose character at offset 2 is "B" are kept. All other rows
                        ' are skipped, but j still advances past them.
                        If row.Substring(2, 1) = "B" AndAlso Trim(row) <> "" Then                                                'RT265 Checks to see if DIS flag is B and excludes anything else
                            Dim dataRow As DataRow = PayrollNumberTable.NewRow()                                                 'RT265 Counds the datatable for the next available row
                            ' The paid date is stored as year, month, day at offsets 19-26, and
                            ' the period end at offsets 11-18. Both are rebuilt in month/day/year
                            ' order, and CDate reads that text using the current culture's date
                            ' order.
                            txtDate = row.Substring(23, 2) & "/" & row.Substring(25, 2) & "/" & row.Substring(19, 4)             'RT265 assigns ending month, day, and year to a variable
                            If CDate(txtDate) > Date.Today Then                                                                  'RT265 pulls the proper pay period when opening HRX for current payroll dates
                                ' Of the rows paid after today, the one with the earliest paid
                                ' date wins. With paid dates of yesterday, five days out and
                                ' twelve days out, the five-day row sets CompareDate and
                                ' PeriodEndDate. This relies on the caller resetting CompareDate
                                ' to MinValue first.
                                If CDate(txtDate) < CompareDate Or CompareDate = Date.MinValue Then                              'RT265 Compares dates to update the dspyed date with the ending date closest to the current date
                                    CompareDate = txtDate
                                    PeriodEndDate = row.Substring(15, 2) & "/" & row.Substring(17, 2) & "/" & row.Substring(11, 4)                    'This grabs the end date that matches the current date
                                    DateFound = True
                                End If
                            End If
                            dataRow(0) = row.Substring(0, 2)                                                                     'RT265 Obtains the payroll number for adding
                            dataRow(1) = row.Substring(2, 1)                                                                     'RT265 Obtains the Def flag
                            dataRow(2) = row.Substring(23, 2) & "/" & row.Substring(25, 2) & "/" & row.Substring(19, 4)          'RT265 Obtains the Date Paid
                            dataRow(3) = row.Substring(15, 2) & "/" & row.Substring(17, 2) & "/" & row.Substring(11, 4)          'RT265 Obtains the Period End
                            PayrollNumberTable.Rows.Add(dataRow)                                                                 'RT265 Inserts all of the data into the datatable
                        End If
                        j = j + NewLength
                    Next count

                End If
                ' This runs for every non-empty reply, and only after the arrays for the current
                ' value of time have been filled.
                FillPage2()
            Else
                ' An empty reply only resets the pay name combo to its "Select One ..."
                ' placeholder, and only when time is 1.
                If time = 1 Then                   'RT265 added a then to handle the port 470 response if there are no pay schedule build it will handle the combo box
                    qcmbBxPayName.Clear()
                    qcmbBxPayName.Items.Add("Select One ...")
                    qcmbBxPayName.SelectedIndex = 0
                End If
            End If
            _IsProcessing = False
        Else                                 'RT265 added a then to handle the port 470 response if there are no pay schedule build it will handle the combo box
            If time = 1 Then
                qcmbBxPayName.Clear()
                qcmbBxPayName.Items.Add("Select One ...")
                qcmbBxPayName.SelectedIndex = 0
            End If
            _IsProcessing = False
            _IsSearching = False
        End If
    End Sub

    Private Sub qtbCntrlPaySub1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbCntrlPaySub1.SelectedIndexChanged
        ' Index 2 is the third tab. When changeThirdPage is False the data is requested from the
        ' server. Otherwise a pending retrieve click is replayed once, and retrieveClick is
        ' cleared so it does not repeat.
        If qtbCntrlPaySub1.SelectedIndex = 2 Then
            If changeThirdPage = False Then
                Dim txtString As String = ""
                from = 3
                Me.GetServerData(txtString)
            ElseIf (changeThirdPage And frmReport.retrieveClick) Then
                If frmReport.selTree = "paysub" Then
                    frmReport.RetrievePaysub1()
                Else
                    frmReport.RetrievePayshc()
                End If
                frmReport.retrieveClick = False
            End If
            ' This is set whenever the third tab is selected, in either branch or neither.
            tabPageSelected = 2
        End If

    End Sub

    Private Sub qbttnCtrlGp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnCtrlGp.Click
        Dim frm As frmMasterFileSelect

        ' selTree must be at least six characters long, or Substring throws. The picker is shown
        ' modeless, so this handler returns at once.
        frm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPayLocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPayLocation.Click
        Dim frm As frmMasterFileSelect

        frm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay location", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPayCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Dim frm As frmMasterFileSelect

        frm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnRetSys_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnRetSys.Click
        Dim frm As frmMasterFileSelect

        frm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "ret system", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Friend Sub ClearField()

        ' Tab 0 clears whole group boxes and the grid columns. Tab 1 clears its fields one by one.
        ' Any other tab is left unchanged.
        If qtbCntrlPaySub1.SelectedIndex = 0 Then              ' saving Paysub info
            ClearControls(qgrpBxReport)
            qgrdNtPayroll.Columns.Clear()
            qgrdPaySchedules.Columns.Clear()
            ClearControls(GroupBox1)
        ElseIf qtbCntrlPaySub1.SelectedIndex = 1 Then          'saving security info
            qtxtBxRepTitle.Clear()
            ' These combos must have at least one item, or setting SelectedIndex to 0 throws.
            qcmbBx510Sort.SelectedIndex = 0
            qcmbBxSsnMask.SelectedIndex = 0
            qtxtBoxNameFrom.Clear()
            qtxtBoxNameTo.Clear()
            qtxtBoxCtrlGrp1.Clear()
            qtxtBoxCtrlGrp2.Clear()
            qtxtBoxCtrlGrp3.Clear()
            qtxtBoxCtrlGrp4.Clear()
            qtxtBoxCtrlGrp5.Clear()
            qtxtBoxPayCode1.Clear()
            qtxtBoxPayCode2.Clear()
            qtxtBoxPayCode3.Clear()
            qtxtBoxPayCode4.Clear()
            qtxtBoxPayCode5.Clear()
            qtxtBoxPayLocation1.Clear()
            qtxtBoxPayLocation2.Clear()
            qtxtBoxPayLocation3.Clear()
            qtxtBoxPayLocation4.Clear()
            qtxtBoxPayLocation5.Clear()
            qtxtBoxRet1.Clear()
            qtxtBoxRet2.Clear()
            qtxtBoxRet3.Clear()
            qtxtBoxRet4.Clear()
            qtxtBoxRet5.Clear()
            mskSSN1.Clear()
            mskSSN2.Clear()
            mskSSN3.Clear()
            mskSSN4.Clear()
            mskSSN5.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Only the direct children of grpBox are visited. Controls inside nested containers are not
    ''' cleared.
    ''' </summary>
    Private Sub ClearControls(ByVal grpBox As GroupBox)
        Dim ctl As Control
        For Each ctl In grpBox.Controls
            If TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORTextBox Then
                ctl.Text = ""
            End If

            If TypeOf ctl Is RadioButton Then
                ' Nothing converts to False for a Boolean, so this unchecks the control.
                CType(ctl, RadioButton).Checked = Nothing
            End If

            If TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORCheckBox Then
                CType(ctl, TELTANORSystem.GUI.Controls.TELTANORCheckBox).Checked = Nothing
            End If

            If TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORComboBox Then
                ' Every combo in the box must have at least one item, or this throws.
                CType(ctl, TELTANORSystem.GUI.Controls.TELTANORComboBox).SelectedIndex = 0
            End If

            If TypeOf ctl Is TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 Then
                DirectCast(ctl, TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2).ClearDate()
            End If
        Next
    End Sub

    Function LoadPayNameField() As String
        Dim txtString As String = ""
        ' time must be set before the send so that the reply is parsed as 58-character name
        ' records.
        time = 1
        SendPage2(txtString)

        If Trim(qtxtBxYr.Text) <> "" Then
            ' A date of 1/1/1900 means no pay date has been chosen.
            If qdtpPayDate.DateOnScreen = #1/1/1900# Then
                ' do nothing
            Else
                If qcmbBxPayName.SelectedIndex > 0 Then
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnLoad.Enabled = False
            qbttnPaySchedules.Enabled = False

        End If
        ' Messages are pumped so the reply handler can run on this thread. The loops end only when
        ' the handler clears both flags. The return value is always an empty string.
        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While
        Return ""
    End Function

    Private Sub qtxtBxYr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxYr.Leave

    End Sub

    Private Sub qcmbBxPayName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxPayName.SelectedIndexChanged
        ' Index 0 is the "Select One ..." placeholder. Load needs a year, a real schedule and a
        ' chosen pay date. List needs only a year and a real schedule.
        If qcmbBxPayName.SelectedIndex > 0 Then
            If Trim(qtxtBxYr.Text) <> "" Then

                qbttnPaySchedules.Enabled = True

                If qdtpPayDate.DateOnScreen = #1/1/1900# Then
                    ' do nothing
                Else
                    qbttnLoad.Enabled = True
                End If
            End If
        Else
            qbttnPaySchedules.Enabled = False
            qbttnLoad.Enabled = False
        End If
    End Sub


    Private Sub qdtpPayDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qdtpPayDate.ValueChanged
        If qdtpPayDate.DateOnScreen = #1/1/1900# Then
            qbttnLoad.Enabled = False
        Else
            If Trim(qtxtBxYr.Text) <> "" Then
                If qcmbBxPayName.SelectedIndex > 0 Then
                    qbttnLoad.Enabled = True
                End If
            End If
        End If
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub qbttnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLoad.Click
        ' The grid is emptied before the request, so an empty reply leaves nothing stale on
        ' screen.
        qgrdNtPayroll.ClearGrid()                                'RT265 Removed previous header from load grid
        qgrdNtPayroll.DataSource = Nothing                       'RT265 Removed all records from load grid

        Call ProcessLoadButton()
    End Sub


    'RT265 processes the list button to populate the payroll schedules grid
    Private Sub qbttnPaySchedules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySchedules.Click
        If (qtxtBxYr.Text.Trim() <> "") Then
            ProcessListButton()
        End If
    End Sub

    Private Sub qgrdPaySchedules_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles qgrdPaySchedules.CellMouseDoubleClick
        If e.RowIndex <> -1 Then
            ProcessqgrdPayrollsSelect(e.RowIndex)
        End If
    End Sub

    Private Sub qgrdNtPayroll_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdNtPayroll.CellDoubleClick
        If e.RowIndex <> -1 Then
            ProcessqgrdPaySchedulesSelect(e.RowIndex)
        End If
    End Sub

    'RT265 process load button sub that is called on both the button click and the double click event on the requested row
    Friend Sub ProcessLoadButton()
        ' Checking Enabled makes the double-click path follow the same rules as the Load button.
        If (qbttnLoad.Enabled = True) Then           'RT265 Will only load grid if payschedule is selected
            time = 2
            Me.Enabled = False
            If Me.qcmbBxPayName.SelectedIndex > 0 Then
                Dim txtString As String = ""
                Me.SendPage2(txtString)
            End If
            Me.Enabled = True
            qgrdNtPayroll.Focus()
        End If
    End Sub

    'RT265 process list button sub that includes the populating of the grid
    Friend Sub ProcessListButton()
        If (qbttnPaySchedules.Enabled = True) Then                             'RT265 Will only process the button if the button is enabled
            time = 3                                                           'Indicates that Payroll Schedules is being processed
            Me.Enabled = False                                                 'Freezes screen while processing
            If Me.qcmbBxPayName.SelectedIndex > 0 Then
                Dim txtString As String = ""
                Me.SendPage2(txtString)
            End If
            ' GetScheduleData runs only if time is still 3 after the send.
            If (time = 3) Then                                                  'Checks to see if the list header is being processed then grab the next row
                GetScheduleData()
            End If
            Me.Enabled = True                                                   'Unfreezes screen
            qgrdPaySchedules.Focus()                                            'Forces the grid to be the current focus
        End If
    End Sub

    'RT265 replace the date picker with the value of the selected date from top grid
    Private Sub ProcessqgrdPayrollsSelect(ByVal row As Integer)
        ' Column 2 of qgrdPaySchedules is "Date Paid", following the column order built from
        ' PayrollNumberTable. So the picker takes the paid date of the chosen row.
        qdtpPayDate.Value = qgrdPaySchedules.GetCellValue(2, row)

        qbttnLoad.Enabled = True                                         'Enables the Load Button

    End Sub

    'RT265 populate the payroll number and the date of records in the grid when double clicked
    Private Sub ProcessqgrdPaySchedulesSelect(ByVal row As Integer)
        Me.Enabled = False                                                   'Freezes screen while processing
        ' Both values are reset before the request. Without this, the reply handler would compare
        ' against the previous selection's date and could keep it.
        DateFound = False                                                    'Data found is false when method starts
        CompareDate = Date.MinValue                                          'clears out compare date so the next compare works
        time = 4                                                             'Indicates that Payroll Schedules is being processed

        If booTableBuilt = False Then                                        'RT265 determines if the table has already been built
            Dim Payroll_Numer As DataColumn = New DataColumn("Py #")         'RT265 Creates column for DataTable
            Dim Def As DataColumn = New DataColumn("Def")                    'RT265 Creates column for DataTable
            Dim Date_Paid As DataColumn = New DataColumn("Date Paid")        'RT265 Creates column for DataTable
            Dim Period_End As DataColumn = New DataColumn("Period End")      'RT265 Creates column for DataTable
            Dim PrimaryKey(1) As DataColumn                                  'RT265 Creates array to hold the primary keys the combo of Payroll number and date paid

            PayrollNumberTable = New DataTable("PayrollNumber")              'RT265 Builds the table
            PayrollNumberTable.Columns.Add(Payroll_Numer)                    'RT265 Adds the column to the table
            PayrollNumberTable.Columns.Add(Def)                              'RT265 Adds the column to the table
            PayrollNumberTable.Columns.Add(Date_Paid)                        'RT265 Adds the column to the table
            PayrollNumberTable.Columns.Add(Period_End)                       'RT265 Adds the column to the table
            PrimaryKey(1) = Date_Paid
            PayrollNumberTable.PrimaryKey = PrimaryKey                       'RT265 Sets the primary to the DataTable instance
            booTableBuilt = True                                             'RT265 Sets the flag ot true so the next time is called to the else path is taken       
        End If

        ' Clear removes the rows but keeps the columns and the key set when the table was first
        ' built.
        PayrollNumberTable.Clear()                                           'RT265 Needed when clicking on a new row to clear out the old data

        Dim variable As String = qgrdNtPayroll.GetCellValue(0, row)          'RT265 Obtains the payroll number from the lower grid cell that was clicked on

        ' The grid cell must have at least nine characters. The year text must parse as a date
        ' after "01/01/". For example, year N and a cell "AB CDEFGH" give N's four-digit year
        ' followed by "CDEFGH".
        Dim yearStart As Date
        If Not Date.TryParse("01/01/" + qtxtBxYr.Text, yearStart) Then
            Me.Enabled = True                                                'Unfreezes screen
            Exit Sub
        End If
        Dim RequestedEnd As String = yearStart.Year.ToString() + variable.Substring(3, 6) 'Prepare the end date that was clicked on by adding the year from the page to the row end date obtained from the grid

        ' DateFound and PayrollNumberTable are read right after this call, so the time-4 reply
        ' must already have been handled when it returns.
        GetServerData(RequestedEnd)                                           'RT265 Will populate the datagrid with all of the information
        qlblScheduleDisplayed.Text = variable.Substring(3, 6)                 'RT265 fills the label needed to be filled by retrieval to enable the save button

        If DateFound = True Then
            qdtpPayDate.Value = CompareDate                                   'RT265 Sets all the date information to the payroll date time
        End If

        Dim view As DataView = New DataView(PayrollNumberTable)               'RT265 Populates the datapicker with accurate information
        ' Passing True makes ToTable keep only distinct rows across the four columns, so duplicate
        ' rows appear once in the grid.
        Dim SubPayroll As DataTable = view.ToTable("PayrollNumber", True, "Py #", "Def", "Date Paid", "Period End") 'RT265 Pulls some of the tables information to build the bottom grid

        qgrdPaySchedules.DataSource = SubPayroll                                    'sets the table as the datasource for the grid
        ' The widths are set by position and match the four columns listed in ToTable.
        qgrdPaySchedules.Columns(0).Width = 30                                      'Adjust width for visability
        qgrdPaySchedules.Columns(1).Width = 30                                      'Adjust width for visability
        qgrdPaySchedules.Columns(2).Width = 70                                      'Adjust width for visability
        qgrdPaySchedules.Columns(3).Width = 70                                      'Adjust width for visability

        Me.Enabled = True                                                           'Unfreezes screen
    End Sub

    'RT265
    Private Sub qgrdPaySchedules_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qgrdPaySchedules.KeyDown
        ' Ctrl+Enter does the same as a double-click on the current row. Tab moves focus to the
        ' year box, and Shift+Tab moves it to qgrdNtPayroll. SuppressKeyPress stops the grid's own
        ' Tab handling.
        If e.KeyCode = Keys.Enter AndAlso e.Control Then
            ProcessqgrdPayrollsSelect(qgrdPaySchedules.RowIndex)
        End If
        If (e.KeyCode = Keys.Tab) Then
            If Not e.Shift Then

                Me.qtxtBxYr.Focus()
                e.SuppressKeyPress = True
            Else
                qgrdNtPayroll.Focus()
                e.SuppressKeyPress = True
            End If
        End If
    End Sub


    'RT265
    Private Sub qgrdNtPayroll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qgrdNtPayroll.KeyDown
        If e.KeyCode = Keys.Enter AndAlso e.Control Then
            ProcessqgrdPaySchedulesSelect(qgrdNtPayroll.RowIndex)
        End If
        If (e.KeyCode = Keys.Tab) Then
            If Not e.Shift Then
                qgrdPaySchedules.Focus()
                e.SuppressKeyPress = True
            Else
                ' Shift+Tab is swallowed here, so focus stays on this grid.
                e.SuppressKeyPress = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' msgSend is overwritten with an 80-character header followed by the page data: "00", then the
    ''' padded values below, then 37 spaces, then the 30-character batch type. The offsets hold only
    ''' if each value fits its width. PadLeft adds leading zeros but never truncates, so "7" becomes
    ''' "007", while a longer value shifts every field after it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim batseqnum As String = "00"
        Dim diNuNum As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim batch_year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim batch_site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' This literal must stay exactly 30 characters long, because the data that follows starts
        ' right after it.
        Dim batch_type As String = "bensubst.!pjsch.!pact         "

        Dim std_fields As String = ""
        For count As Integer = 1 To 37
            std_fields = std_fields & " "
        Next

        ' building the string needed to open a cam
        Dim sData As String = frmReport.BENSUB.GetData

        msgSend = batseqnum & diNuNum & batch_year & batch_site & std_fields & batch_type & sData 'header

        Exit Sub

    End Sub

End Class
