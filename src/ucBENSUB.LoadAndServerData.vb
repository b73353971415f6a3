' Sets up a payroll-style user control and exchanges schedule requests with a server through a
' socket proxy, then shows the results in a combo box and grids. The shared fields time and from
' act as a mode: callers set them first, and GetServerData turns them into a section and function
' code for the command it sends. GetServerData then blocks, pumping window messages until
' _IsSearching and _IsProcessing are both false; HandleTimeout is one path that clears them.
' FillPage2 and GetScheduleData read the rptPayroll arrays, and they branch on time the same way
' the request did. The date helpers turn a Date into the fixed-width text the messages use.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Data


Imports RalviDor.EntryPoint

Partial Public Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' BxCG0 through BxRS4 give outside access to four groups of five text boxes: property index n
    ''' reads and replaces designer field n+1 of its group, so BxPL2 maps to qtxtBoxPayLocation3.
    ''' </summary>
    Public Property BxCG0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp1
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp1 = value
        End Set
    End Property

    Public Property BxCG1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp2
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp2 = value
        End Set
    End Property

    Public Property BxCG2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp3
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp3 = value
        End Set
    End Property

    Public Property BxCG3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp4
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp4 = value
        End Set
    End Property

    Public Property BxCG4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp5
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp5 = value
        End Set
    End Property

    Public Property BxPC0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode1
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode1 = value
        End Set
    End Property

    Public Property BxPC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode2
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode2 = value
        End Set
    End Property

    Public Property BxPC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode3
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode3 = value
        End Set
    End Property

    Public Property BxPC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode4
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode4 = value
        End Set
    End Property

    Public Property BxPC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode5
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode5 = value
        End Set
    End Property

    Public Property BxPL0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation1
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation1 = value
        End Set
    End Property

    Public Property BxPL1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation2
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation2 = value
        End Set
    End Property

    Public Property BxPL2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation3
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation3 = value
        End Set
    End Property

    Public Property BxPL3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation4
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation4 = value
        End Set
    End Property

    Public Property BxPL4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation5
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation5 = value
        End Set
    End Property

    Public Property BxRS0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet1
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet1 = value
        End Set
    End Property

    Public Property BxRS1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet2
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet2 = value
        End Set
    End Property

    Public Property BxRS2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet3
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet3 = value
        End Set
    End Property

    Public Property BxRS3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet4
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet4 = value
        End Set
    End Property

    Public Property BxRS4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet5
        End Get
        Set(ByVal value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet5 = value
        End Set
    End Property

    ''' <summary>
    ''' Form 03 Payroll Templates
    ''' </summary>
    Private Sub ucPaysub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The placeholder is added before any server data arrives so index 0 exists; FillPage2
        ' later clears the list and re-adds the same placeholder at index 0.
        CType(qcmbBxPayName, ComboBox).Items.Add("Select One ...")
        CType(qcmbBxPayName, ComboBox).SelectedIndex = 0
        CType(qcmbBx510Sort, ComboBox).SelectedIndex = 0
        CType(qcmbBxSsnMask, ComboBox).SelectedIndex = 0
        qdtpPayDate.ClearDate()

        ' Transparent tab pages let the control's own background show through.
        qtbCntrlPaySub1.TabPages(0).BackColor = System.Drawing.Color.Transparent
        qtbCntrlPaySub1.TabPages(1).BackColor = System.Drawing.Color.Transparent

        ' All four lookup buttons use the same 16-pixel icon, converted to a bitmap for the Image
        ' property.
        qbttnCtrlGp.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayLocation.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRetSys.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' "N/A" means no schedule list is loaded yet; GetScheduleData changes it to "All".
        CType(qlblScheduleDisplayed, Label).Text = "N/A"
        CType(qcmbBxSsnMask, ComboBox).SelectedIndex = 0

        qtbCntrlPaySub1.TabPages(0).Focus()
        ' Selecting index 0 explicitly makes the first tab the active page.
        qtbCntrlPaySub1.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Builds a space-padded request from the year box and, depending on time, the selected name
    ''' and pay date, then sends it through GetServerData. Because msgSend is ByRef, the caller also
    ''' receives the finished message. The return value is always an empty string.
    ''' </summary>
    Friend Function SendPage2(ByRef msgSend As String) As String

        'PAY_DATE           0 - 5
        Dim dateCYpaydate As DateTime = qdtpPayDate.Value

        Dim yearStr As String = qtxtBxYr.Text

        ' Mode 1 sends the year followed by 50 spaces, since 3 To 52 runs 50 times.
        If time = 1 Then
            msgSend = yearStr
            For i = 3 To 52
                msgSend = msgSend & " "
            Next

        ElseIf time = 2 Then
            Dim nameStr As String = CType(qcmbBxPayName, ComboBox).SelectedItem.ToString
            ' Mode 2 sends year, name and date as MM/dd/yyyy, then 50 spaces; for example, "2024",
            ' a name and 3 July 2024 give "2024" & name & "07/03/2024" plus padding.
            msgSend = yearStr & nameStr & GetDateStr(qdtpPayDate.Value)
            For i = 29 To 78
                msgSend = msgSend & " "
            Next

        ElseIf time = 3 Then
            Dim nameStr As String = CType(qcmbBxPayName, ComboBox).SelectedItem.ToString
            msgSend = yearStr & nameStr
            ' Mode 3 omits the date and pads with 70 spaces, since 9 To 78 runs 70 times.
            For i = 9 To 78
                msgSend = msgSend & " "
            Next

        End If

        ' Setting from to 2 makes GetServerData use the section "12" codes and attach the mode-2
        ' reply and timeout handlers.
        from = 2
        GetServerData(msgSend)

        Return ""
    End Function

    ''' <summary>
    ''' Sends one request per schedule flagged "B" and collects the replies into PayrollNumberTable.
    ''' It then binds a distinct copy of that table to the schedule grid. The returned string is
    ''' always empty.
    ''' </summary>
    Private Function GetScheduleData() As String
        Dim msg As String = ""
        Dim i As Integer = 0

        Dim readstring As String = ""

        ' Mode 4 maps to function "06" when from is 2; from itself is not set here, so it keeps
        ' whatever value an earlier call left.
        time = 4
        ' Both values are cleared before the requests so that a date left from an earlier run
        ' cannot be applied to the picker below.
        DateFound = False
        CompareDate = Nothing

        ' Move all schedules to a grid for hold ( Ver 1.0 )
        ' 
        ' Never built hold table. Build it and assign it to the grid.
        '
        Dim pyNumCol As New DataColumn("Py #")
        Dim pyDefCol As New DataColumn("Def")
        Dim datePaidCol As New DataColumn("Date Paid", GetType(DateTime))
        Dim periodEndCol As New DataColumn("Period End", GetType(DateTime))
        Dim pk(1) As DataColumn

        ' The table and its columns are created only once per control instance; booTableBuilt
        ' stops the columns from being added again on later calls, which would fail on duplicate
        ' names.
        If Not booTableBuilt Then
            'Create (PayrollNumberTable) data holder
            PayrollNumberTable = New DataTable("PayrollNumber")

            'TABLE...Add the columns (columns must be created first)
            PayrollNumberTable.Columns.Add(pyNumCol)
            PayrollNumberTable.Columns.Add(pyDefCol)
            PayrollNumberTable.Columns.Add(datePaidCol)
            PayrollNumberTable.Columns.Add(periodEndCol)

            'Set primary key for column "Date Paid"
            pk(1) = datePaidCol
            ' The key array is sized for two entries, and only slot 1 holds the "Date Paid"
            ' column.
            PayrollNumberTable.PrimaryKey = pk
            booTableBuilt = True
        End If
        ' Clearing the rows while keeping the schema means each call starts from an empty table.
        PayrollNumberTable.Clear()

        If rptPayrollSch2 IsNot Nothing Then

            ' Visits indices 0 through UBound - 1 of rptPayrollSch2, and only entries whose
            ' parallel flag in rptPayrollDeferFlag2 is "B".
            For i = 0 To UBound(rptPayrollSch2) - 1

                If rptPayrollDeferFlag2(i) = "B" Then
                    ' The message is the four-digit year taken from the year box, followed by the
                    ' schedule padded to six characters; year "2024" and schedule "A1" give
                    ' "2024A1    ".
                    msg = DateTime.Parse("01/01/" & qtxtBxYr.Text).Year.ToString & rptPayrollSch2(i).ToString.PadRight(6, CType(" ", Char))
                    ' Each call blocks until its reply has been handled or has timed out, so
                    ' requests go out one at a time.
                    GetServerData(msg)
                End If

            Next

        End If

        Dim dataView As New DataView(PayrollNumberTable)
        ' Passing True for distinct drops rows that repeat across all four columns before the rows
        ' are bound.
        Dim sortedTable As DataTable = dataView.ToTable("PayrollNumber", True, "Py #", "Def", "Date Paid", "Period End")

        CType(qlblScheduleDisplayed, Label).Text = "All"

        ' The picker is updated and the Load button enabled only when DateFound ends up True after
        ' all requests have run.
        If DateFound Then
            qdtpPayDate.Value = CompareDate
            qbttnLoad.Enabled = True
        End If

        CType(qgrdPaySchedules, DataGridView).DataSource = sortedTable
        ' The widths are set after binding because the grid creates its columns from the data
        ' source.
        CType(qgrdPaySchedules, DataGridView).Columns(0).Width = 30
        CType(qgrdPaySchedules, DataGridView).Columns(1).Width = 30
        CType(qgrdPaySchedules, DataGridView).Columns(2).Width = 70
        CType(qgrdPaySchedules, DataGridView).Columns(3).Width = 70

        Return readstring

    End Function

    ''' <summary>
    ''' Returns the date as MM/dd/yyyy with zero-padded month and day, so 3 July 2024 gives
    ''' "07/03/2024".
    ''' </summary>
    Private Function GetDateStr(ByVal myDate As Date) As String
        Dim dateStr As String = ""

        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString & "/"
        Else
            dateStr = dateStr & myDate.Month.ToString & "/"
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString & "/"
        Else
            dateStr = dateStr & myDate.Day.ToString & "/"
        End If

        dateStr = dateStr & myDate.Year.ToString
        Return dateStr

    End Function

    ''' <summary>
    ''' Fills controls from the rptPayroll arrays according to time: mode 1 refills the name combo
    ''' box, and mode 2 builds the schedule grid. An exception stops filling where it happened and
    ''' still returns an empty string.
    ''' </summary>
    Private Function FillPage2() As String

        Try

            If time = 1 Then

                CType(qcmbBxPayName, ComboBox).Items.Clear()
                CType(qcmbBxPayName, ComboBox).Items.Add("Select One ...")
                CType(qcmbBxPayName, ComboBox).SelectedIndex = 0

                ' The upper bound rptPayrollSize is included, and blank or whitespace-only names
                ' are skipped.
                For counter = 0 To rptPayrollSize
                    Dim str As String = rptPayrollName(counter)
                    If Not String.IsNullOrEmpty(Trim(str)) Then
                        CType(qcmbBxPayName, ComboBox).Items.Add(str)
                    End If
                Next

            ElseIf time = 2 Then
                ' Fill Data Grid
                Dim dt As New DataTable("Payroll")
                Dim drow As DataRow
                Dim col1 As New DataColumn("Pay Schedule")
                Dim col2 As New DataColumn("CY")
                Dim col3 As New DataColumn("R/S")
                Dim col4 As New DataColumn("Pay Codes")

                dt.Columns.Add(col1)
                dt.Columns.Add(col2)
                dt.Columns.Add(col3)
                dt.Columns.Add(col4)

                For counter = 0 To rptPayrollSize

                    ' Only entries flagged "B" that also have a non-blank schedule value become
                    ' rows.
                    If rptPayrollDeferFlag(counter) = "B" Then

                        Dim CY1 As String = rptPayrollFlag(counter)
                        Dim CY2 As String = rptPayrollSch(counter)
                        Dim payrollDsp As String = rptPayrollDsp(counter)
                        Dim S1 As String = rptPayrollCycle(counter)
                        Dim P1 As String = rptPayrollClass(counter)
                        Dim P2 As String = rptPayrollCode(counter)

                        If Not String.IsNullOrEmpty(Trim(CY2)) Then
                            drow = dt.NewRow()
                            ' The first column joins the flag, schedule and trimmed display text
                            ' with single spaces, for example "X 01 Weekly".
                            drow.Item(0) = (CY1 & " " & CY2 & " " & payrollDsp.Trim)
                            drow.Item(1) = S1
                            drow.Item(2) = P1
                            drow.Item(3) = P2
                            dt.Rows.Add(drow)
                        End If
                    End If

                Next

                CType(qgrdNtPayroll, DataGridView).DataSource = dt
                CType(qgrdNtPayroll, DataGridView).Columns(0).Width = 280
                CType(qgrdNtPayroll, DataGridView).Columns(1).Width = 30
                CType(qgrdNtPayroll, DataGridView).Columns(2).Width = 30
                CType(qgrdNtPayroll, DataGridView).Columns(3).Width = 180

            End If

        Catch ex As Exception
        End Try

        Return ""

    End Function

    ''' <summary>
    ''' Appends MMddyyyy with no separators to whatever dateStr already holds, so callers must pass
    ''' an empty string to get the date alone; 3 July 2024 gives "07032024".
    ''' </summary>
    Private Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)

        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If

        dateStr = dateStr & myDate.Year.ToString

    End Sub

    ''' <summary>
    ''' Same as GetDate but with a two-digit year, taken as characters 2 and 3 of the year text; it
    ''' expects a four-digit year, where 2024 gives "24".
    ''' </summary>
    Private Sub GetShortDate(ByVal myDate As Date, ByRef dateStr As String)

        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If

        dateStr = dateStr & myDate.Year.ToString.Substring(2, 2)

    End Sub

    ''' <summary>
    ''' Server Messages
    ''' </summary>
    Friend Function GetServerData(ByVal msg As String) As String

        Dim section As String = ""
        Dim func As String = ""

        ' If from is neither 2 nor 3, or time is outside 1 to 4 while from is 2, section and func
        ' stay empty strings.
        If from = 2 Then
            ' File Maintenance
            If time = 1 Then
                section = "12"
                func = "01"
            ElseIf time = 2 Then
                section = "12"
                func = "02"
            ElseIf time = 3 Then
                section = "12"
                func = "02"
            ElseIf time = 4 Then
                section = "12"
                func = "06"
            End If

        ElseIf from = 3 Then
            ' Start of main page 1
            section = "03"
            func = "01"
        End If

        ' Record caching is switched on and earlier records are discarded, so each reply is
        ' gathered on its own.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        _IsSearching = True
        If from = 2 Then
            ' The handlers are attached only when from is 2; HandleTimeout detaches them.
            AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval
            AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        End If

        _HRSocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_HRSocketProxy.TaskInfo, section, func, "00", "Y", msg))

        ' The loop keeps the UI responsive while it waits; it exits only after _IsSearching is
        ' cleared, and then it waits the same way on _IsProcessing.
        Do While _IsSearching
            Application.DoEvents()
        Loop

        Do While _IsProcessing
            Application.DoEvents()
        Loop

        Return ""

    End Function

#Region " Handle Server Interface "

    ''' <summary>
    ''' Detaches the mode-2 handlers and clears both busy flags, so the wait loops in GetServerData
    ''' can end after a server timeout.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)

        If from = 2 Then
            Try
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPage2Retrieval
            Catch ex As Exception

            End Try
        End If

        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try


        ' Both flags are cleared, since GetServerData waits on them one after the other.
        _IsSearching = False
        _IsProcessing = False

    End Sub

#End Region

End Class
