' Lets the user pick up to a set number of codes from one master file list and hands them back to
' the caller as fixed-width codes. On load the form sets the code width and padding for the chosen
' list. It then seeds a 20-slot table from the caller's current values and fills the source list
' box from the matching master data. Next it copies the seeded values into the target boxes
' qlstbx0 to qlstbx19, each of which holds at most one entry. AddTo and RemoveGeneral both finish
' with Reorder, so filled target boxes stay packed from qlstbx0 in sorted order. Submit takes the
' first _Length characters of each shown target box and raises ReturnData; errors in most steps
' are caught and dropped.
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

''' <summary>
''' Target boxes are found by building the name "qlstbx" plus an index and looking it up in the
''' form's own Controls collection, so every loop below depends on that naming.
''' </summary>
Public Class frmMasterFileSelect2

    'implement events to send data back to calling form.
    Public Event ReturnData(ByVal s() As String)

#Region " Module-Level Declarations "
    ''' <summary>
    ''' Pre-selected entries, kept at the same index as in the caller's CurrentValues. The array has
    ''' 21 slots, but only 0 to 19 are ever read. A slot holds " " when empty, a padded code, or
    ''' "code - name" once the code is found in the master list.
    ''' </summary>
    Private arrayEntryValue(20) As String
    ''' <summary>
    ''' Alternates ascending and descending on repeated Sort By Code commands. Each sort resets the
    ''' other sort's flag, so switching sort kind always starts ascending.
    ''' </summary>
    Private booSortByCode As Boolean = False
    Private booSortByDesc As Boolean = False
    Private _SSManager As TELTANORStatusStripManager
    Private _MasterfileType As Masterfile
    ''' <summary>
    ''' Count of target boxes that are shown, filled and returned. AddTo refuses entries beyond it.
    ''' </summary>
    Private _NumberOfFields As Integer
    Private _District As String
    Private _CurrentValues As String()
    ''' <summary>
    ''' Code width set by SetupMasterfile. It drives PadKeyCode, the code/description split in
    ''' SortByDesc and the cut in GetFieldValue, and it stays 0 until Load has run SetupMasterfile.
    ''' </summary>
    Private _Length As Integer = 0
    Private _Padding As PaddingDirection
    Private _PaddingChar As Char
    ''' <summary>
    ''' Reset at the start of each Add click, so adding several selected items past the limit shows
    ''' the limit message only once.
    ''' </summary>
    Private _MaxErrorAlreadyShown As Boolean = False
#End Region

    ''' <summary>
    ''' Chooses the window title, the code width and padding, and the data source used to fill the
    ''' source list.
    ''' </summary>
    Public Enum Masterfile
        AbsenceReason = 0
        BargainingUnit
        EmployeeType
        JobCode
        ReportCode
        ContractType
        PayCode
        PayLocation
        SalarySchedule
        WorkCalendar
        PaySchedule
        ControlGroup
        LeaveGroup
    End Enum

    Public Enum PaddingDirection
        Left = 0
        Right
    End Enum

    ''' <summary>
    ''' A blank District falls back to the user's district. Either way it is zero-padded to two
    ''' characters, so "5" becomes "05", to match the district values compared in the Populate
    ''' methods. Errors are swallowed, so the form can open partly set up.
    ''' </summary>
    Public Sub New(ByVal MasterfileType As Masterfile, ByVal NumberOfFields As Integer, ByVal CurrentValues As String(), Optional ByVal District As String = "")
        InitializeComponent()
        Try
            _MasterfileType = MasterfileType
            _NumberOfFields = NumberOfFields
            If District.Trim = "" Then
                _District = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
            Else
                _District = District.PadLeft(2, "0"c)
            End If
            _CurrentValues = CurrentValues
            SetUpStatusStrips()
        Catch ex As Exception
        End Try
    End Sub

#Region " Form Level Events "

    ''' <summary>
    ''' Order matters: SetupMasterfile must run before LoadScreenData because PadKeyCode reads
    ''' _Length and _Padding. An exception in any step skips the steps after it.
    ''' </summary>
    Private Sub FrmPayrollPreList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadScreenTitle()
            SetupMasterfile()
            LoadIcons()
            LoadScreenData()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuClose.Click, TsbCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Return builds the result from the target boxes, raises ReturnData and closes.
    ''' </summary>
    Private Sub MnuReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsbReturn.Click, MnuReturn.Click
        Submit()
    End Sub

    ''' <summary>
    ''' Empties every target box; nothing is sent back until Return.
    ''' </summary>
    Private Sub MnuClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsbClear.Click, MnuClear.Click
        ClearTo()
    End Sub

    Private Sub MnuSortByAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsbSortByAlpha.Click, MnuSortByAlpha.Click
        SortByAlpha()
    End Sub

    Private Sub MnuPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPrtScreen.Click, TsbPrtScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub MnuSortByDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSortByDesc.Click, TsbSortbyDesc.Click
        SortByDesc()
    End Sub

    ''' <summary>
    ''' Every selected source item goes through AddTo with the once-only limit message, so one click
    ''' can add several codes until the boxes are full.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Try
            _MaxErrorAlreadyShown = False
            If Me.qlstBxFrom.SelectedItems.Count = 0 Then
                qTlStrpSttsLblLv.Text = "Please select items"
                Return
            End If

            For Each obj As Object In Me.qlstBxFrom.SelectedItems
                AddTo(obj, True)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes whatever is selected in the target boxes and repacks them.
    ''' </summary>
    Private Sub BtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemove.Click
        Try
            RemoveGeneral()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Module Level Methods "

    ''' <summary>
    ''' Only the title text differs per masterfile; an unknown value leaves the designer title.
    ''' </summary>
    Private Sub LoadScreenTitle()
        Try
            Select Case _MasterfileType
                Case Masterfile.AbsenceReason
                    Text = "Absence Reason Selection"
                Case Masterfile.BargainingUnit
                    Text = "Bargaining Unit Selection"
                Case Masterfile.EmployeeType
                    Text = "Employee Type Selection"
                Case Masterfile.JobCode
                    Text = "Job Code Selection"
                Case Masterfile.ReportCode
                    Text = "Report Code Selection"
                Case Masterfile.ContractType
                    Text = "Contract Type Selection"
                Case Masterfile.PayCode
                    Text = "Pay Code Selection"
                Case Masterfile.PayLocation
                    Text = "Pay Location"
                Case Masterfile.SalarySchedule
                    Text = "Salary Schedule Selection"
                Case Masterfile.WorkCalendar
                    Text = "Work Calendar Selection"
                Case Masterfile.PaySchedule
                    Text = "Pay Schedule Selection"
                Case Masterfile.ControlGroup
                    Text = "Control Group Selection"
                Case Masterfile.LeaveGroup
                    Text = "Leave Group Selection"
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets how codes are normalised for each list. For example JobCode "123" becomes "000123" and
    ''' ControlGroup "AB" becomes "AB  ". Padding never shortens a longer code, so comparisons
    ''' assume master and caller codes already fit the width.
    ''' </summary>
    Private Sub SetupMasterfile()
        Try
            Select Case _MasterfileType
                Case Masterfile.AbsenceReason
                    _Length = 2
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
                Case Masterfile.BargainingUnit
                    _Length = 2
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.EmployeeType
                    _Length = 2
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
                Case Masterfile.JobCode
                    _Length = 6
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.ReportCode
                    _Length = 2
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.ContractType
                    _Length = 2
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
                Case Masterfile.PayCode
                    _Length = 2
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.PayLocation
                    _Length = 4
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.SalarySchedule
                    _Length = 2
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.WorkCalendar
                    _Length = 4
                    _Padding = PaddingDirection.Left
                    _PaddingChar = "0"c
                Case Masterfile.PaySchedule
                    _Length = 6
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
                Case Masterfile.ControlGroup
                    _Length = 4
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
                Case Masterfile.LeaveGroup
                    _Length = 2
                    _Padding = PaddingDirection.Right
                    _PaddingChar = " "c
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadIcons()
        Try
            Icon = GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
            TsbReturn.Image = GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
            TsbReturn.ToolTipText = "Return [Ctrl+R]"
            TsbCancel.Image = GetTELTANORIcon("icoCANCEL24").ToBitmap
            TsbCancel.ToolTipText = "Cancel [F12]"
            TsbClear.Image = GetTELTANORIcon("icoERASE24").ToBitmap
            TsbClear.ToolTipText = "Clear Screen [Shift+F1]"
            TsbSortByAlpha.Image = GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
            TsbSortByAlpha.ToolTipText = "Sort By Code [Ctrl+B]"
            TsbSortbyDesc.Image = GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
            TsbSortbyDesc.ToolTipText = "Sort By Description [Ctrl+Shift+B]"
            TsbPrtScreen.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
            TsbPrtScreen.ToolTipText = "Print Screen [F11]"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets slots 0 to 19 to a single space so FillTo's Trim test treats them as empty; slot 20
    ''' is left as Nothing.
    ''' </summary>
    Private Sub LoadScreenData()
        Try
            For I As Integer = 0 To 19
                arrayEntryValue(I) = " "
            Next
            ' Target boxes must be shown or hidden and the caller's values seeded before the
            ' source list is filled. Filling the source list calls UpdateArrayWithFullName, which
            ' rewrites the seeded slots into display strings.
            HideListBoxes()
            PopulateInternalTable()

            Select Case _MasterfileType
                Case Masterfile.AbsenceReason
                    PopulateAbsenceReason()
                Case Masterfile.BargainingUnit
                    PopulateBargainingUnit()
                Case Masterfile.EmployeeType
                    PopulateEmpType()
                Case Masterfile.JobCode
                    PopulateJobCode()
                Case Masterfile.ReportCode
                    PopulateReportCode()
                Case Masterfile.ContractType
                    PopulateContractType()
                Case Masterfile.PayCode
                    PopulatePayCode()
                Case Masterfile.PayLocation
                    PopulatePayLocation()
                Case Masterfile.SalarySchedule
                    PopulateSalarySchedule()
                Case Masterfile.WorkCalendar
                    PopulateWorkCalendar()
                Case Masterfile.PaySchedule
                    PopulatePaySchedule()
                Case Masterfile.ControlGroup
                    PopulateControlGroup()
                Case Masterfile.LeaveGroup
                    PopulateLeaveGroup()
            End Select

            FillTo()
            ' The first call sorts ascending and sets booSortByCode, so the user's first Sort By
            ' Code click gives descending order.
            SortByAlpha()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Blank values are skipped, and a code that pads to one already stored is kept only once. For
    ''' example, BargainingUnit values {"5", "05"} give slot 0 = "05" and leave slot 1 as " ". More
    ''' than 21 values, or a Nothing value, raises an error that silently ends the loop.
    ''' </summary>
    Private Sub PopulateInternalTable()
        Try
            For I As Integer = 0 To UBound(_CurrentValues)
                If Not _CurrentValues(I).Trim = "" Then
                    ' FirstOrDefault returns Nothing when no slot equals the padded code, which is
                    ' the signal to store it.
                    If IsNothing(arrayEntryValue.FirstOrDefault(Function(p) p = PadKeyCode(_CurrentValues(I)))) Then
                        arrayEntryValue(I) = PadKeyCode(_CurrentValues(I))
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Codes are padded to the list's width, and only records whose Dist equals _District exactly
    ''' are listed. Each listed record also passes through UpdateArrayWithFullName, so a
    ''' pre-selected code becomes the same "code - name" text as its source item and AddTo's
    ''' duplicate check can match them.
    ''' </summary>
    Private Sub PopulateAbsenceReason()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._AbsReasonDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_ABS_REASON).Code)
                Dim District As String = CType(kvp.Value, M_ABS_REASON).Dist

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_ABS_REASON).Name)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_ABS_REASON).Name)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, over bargaining units.
    ''' </summary>
    Private Sub PopulateBargainingUnit()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._BargUnitDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_BARG_UNIT).Code)
                Dim District As String = CType(kvp.Value, M_BARG_UNIT).Dist

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_BARG_UNIT).Name)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_BARG_UNIT).Name)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, over employee types.
    ''' </summary>
    Private Sub PopulateEmpType()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._EmpTypeDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_EMP_TYPE).Code)
                Dim District As String = CType(kvp.Value, M_EMP_TYPE).Dist

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_EMP_TYPE).Name)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_EMP_TYPE).Name)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the dictionary lists, the district here is zero-padded to two characters before the
    ''' compare, so a Dist of "5" still matches "05".
    ''' </summary>
    Private Sub PopulateJobCode()
        For I As Integer = 0 To UBound(EntryPoint._JobCodes)
            Dim Code As String = PadKeyCode(CStr(EntryPoint._JobCodes(I).Code))
            Dim District As String = EntryPoint._JobCodes(I).Dist.PadLeft(2, "0"c)
            Dim Name As String = EntryPoint._JobCodes(I).Name

            ' This list is filtered on _District, like the other district lists. There is no Try
            ' here, so an error reaches the Load handler, which then skips the remaining load
            ' steps.
            If District = _District Then
                qlstBxFrom.Items.Add(Code & " - " & Name)
                UpdateArrayWithFullName(Code, Name)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, over report codes.
    ''' </summary>
    Private Sub PopulateReportCode()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._ReportCodeDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_REPORT_CODE).Code)
                Dim District As String = CType(kvp.Value, M_REPORT_CODE).Dist

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_REPORT_CODE).Name)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_REPORT_CODE).Name)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, over contract types.
    ''' </summary>
    Public Sub PopulateContractType()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._ContractTypeDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_CONTRACT_TYPE).Code)
                Dim District As String = CType(kvp.Value, M_CONTRACT_TYPE).Dist

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_CONTRACT_TYPE).Name)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_CONTRACT_TYPE).Name)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The table is fetched for this district only when it has no columns yet, meaning it was never
    ''' loaded. The rows themselves are not filtered by district here. With no Try, any error ends
    ''' the Load sequence before FillTo.
    ''' </summary>
    Public Sub PopulatePayCode()
        If EntryPoint._PayCodeDataTable.Columns.Count = 0 Then GetPayCodeRecords(EntryPoint._MySocketProxy, _District)
        For Each r As DataRow In EntryPoint._PayCodeDataTable.Rows
            Dim Code As String = PadKeyCode(r.Item("KeyCol").ToString)
            Dim Description As String = r.Item("Description").ToString
            qlstBxFrom.Items.Add(Code & " - " & Description)
            UpdateArrayWithFullName(Code, Description)
        Next
    End Sub

    ''' <summary>
    ''' Reads the shared table as it stands, with no fetch and no district filter. An empty table
    ''' leaves the source list empty.
    ''' </summary>
    Public Sub PopulatePayLocation()
        For Each r As DataRow In EntryPoint._PayLocationDataTable.Rows
            Dim Code As String = PadKeyCode(r.Item("KeyCol").ToString)
            Dim Description As String = r.Item("Description").ToString
            qlstBxFrom.Items.Add(Code & " - " & Description)
            UpdateArrayWithFullName(Code, Description)
        Next
    End Sub

    ''' <summary>
    ''' Loaded on first use, like PopulatePayCode, but the fetch takes no district and rows are not
    ''' filtered.
    ''' </summary>
    Public Sub PopulateSalarySchedule()
        If EntryPoint._SalaryScheduleDataTable.Columns.Count = 0 Then GetSalaryScheduleRecords(EntryPoint._MySocketProxy)
        For Each r As DataRow In EntryPoint._SalaryScheduleDataTable.Rows
            Dim Code As String = PadKeyCode(r.Item("KeyCol").ToString)
            Dim Description As String = r.Item("Description").ToString
            qlstBxFrom.Items.Add(Code & " - " & Description)
            UpdateArrayWithFullName(Code, Description)
        Next
    End Sub

    ''' <summary>
    ''' Calendars are fetched for the user's district and full year only when none are held yet. The
    ''' returned array is then listed in full.
    ''' </summary>
    Public Sub PopulateWorkCalendar()
        If EntryPoint._WorkCalendar Is Nothing Then GetWorkCalendarRecords(EntryPoint._MySocketProxy, _District, getFullYear(TELTANORClass.UserYear))
        For I As Integer = 0 To UBound(EntryPoint._WorkCalendar)
            Dim Code As String = PadKeyCode(EntryPoint._WorkCalendar(I).Calendar)
            Dim Name As String = EntryPoint._WorkCalendar(I).Name
            qlstBxFrom.Items.Add(Code & " - " & Name)
            UpdateArrayWithFullName(Code, Name)
        Next
    End Sub

    ''' <summary>
    ''' Loaded on first use with no district, like PopulateSalarySchedule; every row is listed.
    ''' </summary>
    Public Sub PopulatePaySchedule()
        If EntryPoint._PayScheduleDataTable.Columns.Count = 0 Then GetPayScheduleRecords(EntryPoint._MySocketProxy)
        For Each r As DataRow In EntryPoint._PayScheduleDataTable.Rows
            Dim Code As String = PadKeyCode(r.Item("KeyCol").ToString)
            Dim Description As String = r.Item("Description").ToString
            qlstBxFrom.Items.Add(Code & " - " & Description)
            UpdateArrayWithFullName(Code, Description)
        Next
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, using the control group's own code,
    ''' district and name fields.
    ''' </summary>
    Public Sub PopulateControlGroup()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._CtrlGpDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_CONTROL_GROUP).McgGroup)
                Dim District As String = CType(kvp.Value, M_CONTROL_GROUP).McgDiNo

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_CONTROL_GROUP).McgName)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_CONTROL_GROUP).McgName)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same district-filtered pattern as PopulateAbsenceReason, using the leave group's own code,
    ''' district and name fields.
    ''' </summary>
    Public Sub PopulateLeaveGroup()
        Try
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._LvCodeDictionary
                Dim Code As String = PadKeyCode(CType(kvp.Value, M_ABT_LV_GROUP).LvgCode)
                Dim District As String = CType(kvp.Value, M_ABT_LV_GROUP).LvgDiNo

                If _District = District Then
                    qlstBxFrom.Items.Add(Code & " - " & CType(kvp.Value, M_ABT_LV_GROUP).LvgName)
                    UpdateArrayWithFullName(Code, CType(kvp.Value, M_ABT_LV_GROUP).LvgName)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 20 boxes, hidden ones included. Reorder relies on this to wipe every box before
    ''' refilling.
    ''' </summary>
    Private Sub ClearTo()
        Try
            For I As Integer = 0 To 19
                Dim CString As String = "qlstbx" & I.ToString
                Dim c As ListBox = CType(Me.Controls.Item(CString), ListBox)
                c.Items.Clear()
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' For example, with _NumberOfFields = 3 only qlstbx0 to qlstbx2 stay visible. Submit reads the
    ''' same first three boxes.
    ''' </summary>
    Private Sub HideListBoxes()
        Try
            For I As Integer = 0 To 19
                Dim CString As String = "qlstbx" & I.ToString
                Dim c As ListBox = CType(Me.Controls.Item(CString), ListBox)
                If I >= _NumberOfFields Then
                    c.Visible = False
                Else
                    c.Visible = True
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Passing False means the limit message appears for every seeded entry that does not fit. A
    ''' seeded code that no master record matched is still added, as the bare padded code.
    ''' </summary>
    Private Sub FillTo()
        Try
            For I As Integer = 0 To 19
                If Not arrayEntryValue(I).ToString.Trim = "" Then AddTo(arrayEntryValue(I), False)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts fromCode into the first empty target box, checking the filled boxes on the way for the
    ''' same text. Any add triggers Reorder to keep the boxes sorted and packed.
    ''' </summary>
    Private Sub AddTo(ByVal fromCode As Object, ByVal CheckIfErrorShownBefore As Boolean)
        Try
            Dim Added As Boolean = False

            For I As Integer = 0 To 19
                Dim CString As String = "qlstbx" & I.ToString
                Dim c As ListBox = CType(Me.Controls.Item(CString), ListBox)

                ' For example, with _NumberOfFields = 3 and boxes 0 to 2 full, the loop reaches I
                ' = 3 and stops with the limit message. The limit check runs before the duplicate
                ' check for that index.
                If I > _NumberOfFields - 1 Then
                    If CheckIfErrorShownBefore Then
                        If Not _MaxErrorAlreadyShown Then
                            MessageBox.Show("The maximum amount of entries already exist.")
                            _MaxErrorAlreadyShown = True
                        End If
                        Exit Sub
                    Else
                        MessageBox.Show("The maximum amount of entries already exist.")
                        Exit Sub
                    End If
                End If

                'Check if code already added.
                If c.Items.Count = 1 Then
                    ' The double negative is true when the box's text equals fromCode after
                    ' trimming, so a code already chosen is refused.
                    If Not c.Items(0).ToString.Trim <> fromCode.ToString.Trim Then
                        MessageBox.Show("The code already exist in list.")
                        Exit Sub
                    End If
                End If

                ' Reorder keeps filled boxes packed from index 0, so the first empty box comes
                ' after every filled one. The duplicate check above has therefore already seen
                ' every entry.
                If c.Items.Count = 0 Then
                    c.Items.Add(fromCode)
                    Added = True
                    Exit For
                End If
            Next

            'Reorder once item added.
            If Added Then
                Reorder()
            Else
                ' Reached only when the loop finishes without an empty box and without passing
                ' _NumberOfFields - 1. That happens when _NumberOfFields is 20 or more and all 20
                ' boxes are full.
                MessageBox.Show("The maximum amount of entries already exist.")
                _MaxErrorAlreadyShown = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the selected item from each box, leaving gaps that Reorder then closes.
    ''' </summary>
    Private Sub RemoveGeneral()
        Try
            For I As Integer = 0 To 19
                Dim CString As String = "qlstbx" & I.ToString
                Dim listB As ListBox = CType(Me.Controls.Item(CString), ListBox)
                listB.Items.Remove(listB.SelectedItem)
            Next
            Reorder()
        Catch ex As Exception
        End Try
    End Sub

    'Recreated the array with out the blank space.  Make sure Keys are entered in order start from Next no skips.
    Private Sub Reorder()
        ' Starts with one slot, so when every box is empty the array holds a single Nothing, which
        ' the refill loop skips.
        Dim Array(0) As String
        Try
            Dim qCount As Integer = 0

            For I As Integer = 0 To 19
                Dim CString As String = "qlstbx" & I.ToString
                Dim qListB As ListBox = CType(Me.Controls.Item(CString), ListBox)

                If Not qListB.Items.Count <= 0 Then
                    ReDim Preserve Array(qCount)
                    FillArray(Array(qCount), qListB)
                    qCount += 1
                End If
            Next

            ' Sorted as whole strings with the default comparison, so padding controls the order.
            ' For example, "02 - X" sorts before "10 - Y" because of the leading zero.
            System.Array.Sort(Array)

            ClearTo()

            ' Refills from qlstbx0 upward with one entry per box. The count never exceeds the
            ' number of boxes that were filled, so no hidden box gets an entry.
            For I As Integer = 0 To Array.Length - 1
                Dim CString As String = "qlstbx" & I.ToString
                Dim c As ListBox = CType(Me.Controls.Item(CString), ListBox)

                If Not Array(I) Is Nothing Then
                    c.Items.Add(Array(I))
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the last non-Nothing item into the caller's array element through ByRef. A target box
    ''' holds at most one item, so that is its only entry.
    ''' </summary>
    Private Sub FillArray(ByRef toArray As String, ByVal listB As ListBox)
        For Each obj As Object In listB.Items
            If Not obj Is Nothing Then
                toArray = obj.ToString
            End If
        Next
    End Sub

    ''' <summary>
    ''' The array has one slot more than the item count. That spare Nothing slot sorts to one end
    ''' and is skipped when the list is refilled.
    ''' </summary>
    Private Sub SortByAlpha()
        Try
            Dim Total As Integer = qlstBxFrom.Items.Count
            Dim Array(Total) As String
            Dim Count As Integer = 0

            For Each obj As Object In qlstBxFrom.Items
                Array(Count) = obj.ToString
                Count += 1
            Next

            System.Array.Sort(Array)

            booSortByDesc = False
            ' Reverses on every second call, so repeated clicks alternate ascending and
            ' descending.
            If booSortByCode = True Then
                System.Array.Reverse(Array)
                booSortByCode = False
            Else
                booSortByCode = True
            End If


            qlstBxFrom.Items.Clear()

            Count = 0
            While Count <= Total
                If Not Array(Count) Is Nothing Then
                    qlstBxFrom.Items.Add(Array(Count))
                End If
                Count += 1
            End While
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sorts by the text after the code, then puts each item back in its "code - name" form. Like
    ''' SortByAlpha, it alternates direction on repeated calls.
    ''' </summary>
    Private Sub SortByDesc()
        Try
            Dim Total As Integer = qlstBxFrom.Items.Count - 1
            Dim Array(Total) As String
            Dim Count As Integer = 0

            For Each obj As Object In qlstBxFrom.Items
                Try
                    ' With _Length = 2 and item "01 - Pay", Code is "01 - " and the description
                    ' part is " Pay" trimmed to "Pay". The stored key is "Pay{~}01 - ", so sorting
                    ' orders by name, and items with the same name order by code.
                    Dim Code As String = Mid(obj.ToString, 1, _Length + 3)
                    Dim Desc As String = Mid(obj.ToString, _Length + 3).Trim & "{~}" & Code
                    Array(Count) = Desc
                    ' An item that fails here is left out of the array and so drops out of the
                    ' list. Its unused slot stays Nothing and is skipped below.
                    Count += 1
                Catch ex As Exception
                End Try
            Next

            System.Array.Sort(Array)

            booSortByCode = False
            If booSortByDesc = True Then
                System.Array.Reverse(Array)
                booSortByDesc = False
            Else
                booSortByDesc = True
            End If

            qlstBxFrom.Items.Clear()

            Count = 0
            While Count <= Total
                If Not Array(Count) Is Nothing Then
                    ' Splitting on the marker gives back name and code, which are rejoined code
                    ' first. "Pay{~}01 - " becomes "01 - Pay" again.
                    Dim ArrH() As String = Array(Count).Split(New String() {"{~}"}, StringSplitOptions.None)
                    Dim zStrH As String = ""
                    If ArrH.Length > 1 Then zStrH = ArrH(1)
                    Dim zStrL As String = ""
                    If ArrH.Length > 0 Then zStrL = ArrH(0)
                    Dim zStr As String = zStrH & zStrL
                    qlstBxFrom.Items.Add(zStr)
                End If
                Count += 1
            End While
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns one entry per shown box, in box order. A filled box gives its padded code and an
    ''' empty box gives "". The event is raised before the form closes, so handlers run while the
    ''' form is still open.
    ''' </summary>
    Private Sub Submit()
        Try
            Dim tmpStr(_NumberOfFields - 1) As String

            For I As Integer = 0 To _NumberOfFields - 1
                Dim CString As String = "qlstbx" & I.ToString
                Dim c As ListBox = CType(Me.Controls.Item(CString), ListBox)
                tmpStr(I) = GetFieldValue(c)
            Next

            RaiseEvent ReturnData(tmpStr)
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes the first _Length characters of the box's first item. For example, JobCode "000123 -
    ''' Teacher" gives "000123". An empty box throws on Items(0), which is caught, so it returns "".
    ''' </summary>
    Private Function GetFieldValue(ByVal listB As ListBox) As String
        Dim tmpValue As String = ""

        Try
            tmpValue = Mid(listB.Items(0).ToString, 1, _Length)
        Catch ex As Exception
        End Try

        Return tmpValue
    End Function

    ''' <summary>
    ''' Runs from the constructor, so the status strip, including the label BtnAdd writes to, exists
    ''' before Load.
    ''' </summary>
    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANOREnumerations.TELTANORStatusStripMode.ReadWriteReadOnly, TELTANOREnumerations.DATA_FORM_MODE.ExistingData)
    End Sub

    ''' <summary>
    ''' Brings a code to _Length using the list's pad side and character. For example, with left
    ''' zero padding "7" becomes "07", and with right space padding "A" becomes "A ". A longer input
    ''' is returned unchanged, and a Nothing input returns "".
    ''' </summary>
    Private Function PadKeyCode(ByVal StringToPad As String) As String
        Try
            If _Padding = PaddingDirection.Left Then
                StringToPad = StringToPad.PadLeft(_Length, _PaddingChar)
            Else
                StringToPad = StringToPad.PadRight(_Length, _PaddingChar)
            End If

            Return StringToPad
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Replaces every slot equal to the padded Key with "Key - DisplayName". The seeded value then
    ''' matches the source list item text, which FillTo adds and AddTo compares against.
    ''' </summary>
    Private Sub UpdateArrayWithFullName(ByVal Key As String, ByVal DisplayName As String)
        Try
            For I As Integer = 0 To 19
                If arrayEntryValue(I) = Key Then arrayEntryValue(I) = Key & " - " & DisplayName
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
