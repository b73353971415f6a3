' Sets up the report-parameter control. It reads the user's "BMINVC" security string, uses it to
' decide which drop-down choices appear, and asks the server for departments. The department
' request blocks: it pumps events until the receive callback or the timeout handler clears the
' shared _IsSearching/_IsProcessing flags. The lookup buttons open master-file selection forms,
' and Send builds the outgoing request string from user fields and the report data.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.General
Imports TELTANORSystem.Databases

Partial Public Class ucBMI010
    Inherits System.Windows.Forms.UserControl

  ''' <summary>
  ''' Looks up the "BMINVC" entry among all user security records and stores its parameters in
  ''' userSecBMINVC. If no entry matches, userSecBMINVC stays as 70 spaces. Either way it is always
  ''' 70 characters long, so the fixed-position Substring reads in LoadHardCodedDropDowns and
  ''' ucBMI010_Load stay in range.
  ''' </summary>
  Private Sub GetUserSec()

    Dim ErrorFound As Boolean = False
    Dim rsUserSec As Dictionary(Of String, IMasterfileRetriever) = New Dictionary(Of String, IMasterfileRetriever)
    rsUserSec = QSSXDSProxy.USERSECRequestAll(New QSSCUSTM.USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, ErrorFound)

    userSecBMINVC = Space(70)

    For Each user In rsUserSec
      ' Keys are normalised to 8 characters and trimmed before comparing, so padded keys such as
      ' "BMINVC  " still match.
      If CoreRoutines.GetFixedLengthString(Trim(user.Key), 8, CChar(Space(1)), True).Trim() = "BMINVC" Then
        ' The stored value is trimmed and then padded back to 70 characters.
        userSecBMINVC = CoreRoutines.GetFixedLengthString(Trim(DirectCast(user.Value, QSSCUSTM.USERSEC256).Parms), 70, CChar(Space(1)), True).Trim().PadRight(70)
      End If
    Next

  End Sub


  ''' <summary>
  ''' Handles the department reply. Both handlers are removed on every path, so one reply is handled
  ''' once and later replies are ignored.
  ''' </summary>
  Private Sub ProcessACTRCVDepartment(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

    ' Status "04" unhooks both handlers and stops without reading. Any other status unhooks both
    ' handlers and still reads the records.
    Select Case MH.strStatus
      Case "04"
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessACTRCVDepartment
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutDept
        _IsProcessing = False
        _IsSearching = False
        Return
      Case Else
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessACTRCVDepartment
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutDept
    End Select

    ' The cached records were reset in GetACTRCVDepartment before the command was sent, so they
    ' hold only this reply.
    Dim rcRecords As String() = EntryPoint._HRSCB.Records

    Dim recCounter As Integer

    ' An empty result leaves qcbDept unfilled; the flags are still cleared so the wait loop ends.
    If rcRecords(0) Is Nothing Then
      _IsProcessing = False
      _IsSearching = False
      Return
    Else
      ' Each 269-character record gives a 7-character code at offset 0 and a 40-character display
      ' text at offset 7. For example, characters 7–46 become the item text and characters 0–6 its
      ' value.
      Dim splitRecord As String() = frmMain.SplitRecords(rcRecords, 269)

      Try
        ' The items are added through frmReport.BMI010 rather than through Me directly.
        With frmReport.BMI010.qcbDept
          For recCounter = 0 To UBound(splitRecord, 1)
            .AddItem(splitRecord(recCounter).Substring(7, 40), splitRecord(recCounter).Substring(0, 7))
          Next
        End With
      Catch ex As Exception
      End Try

    End If

    ' Clearing both flags releases the DoEvents loops in GetACTRCVDepartment.
    _IsProcessing = False
    _IsSearching = False

  End Sub

  ''' <summary>
  ''' Sends the department request (type "43", code "01", account "0" plus the user's number padded
  ''' with spaces) and waits until a reply or timeout clears the flags. The return value is always
  ''' Nothing, and the SearchSocket argument is not used.
  ''' </summary>
  Private Function GetACTRCVDepartment(ByRef SearchSocket As TELTANORSocketProxy) As String

    Dim RC_ActType As String = ""
    Dim RC_ActCode As String = ""
    Dim RCACCT As String = ""
    GetACTRCVDepartment = Nothing

    RC_ActType = "43"
    RC_ActCode = "01"
    RCACCT = "0" & TELTANORClass.UserDiNo & "                                                                                          "

    ' Record caching is turned on and the old records cleared, so ProcessACTRCVDepartment reads
    ' only this request's results.
    EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
    EntryPoint._HRSCB.ResetRecords()
    _IsSearching = True

    ' Both handlers are attached before SendCommand, so a reply or timeout arriving during the
    ' wait below reaches them.
    AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessACTRCVDepartment
    AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutDept

    EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("HRE", "HRBMMN", "GENERAL")
    EntryPoint._MySocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, RC_ActType, RC_ActCode, "00", "N", RCACCT))

    ' _IsSearching was set just above; only ProcessACTRCVDepartment or HandleTimeoutDept clears
    ' it. DoEvents keeps the form's message loop running in the meantime.
    Do While _IsSearching
      Application.DoEvents()
    Loop

    Do While _IsProcessing
      Application.DoEvents()
    Loop

  End Function

  ''' <summary>
  ''' Runs when the server does not answer. It detaches both handlers and clears the flags so
  ''' GetACTRCVDepartment stops waiting, leaving qcbDept unfilled.
  ''' </summary>
  Private Sub HandleTimeoutDept(ByVal sender As Object)

    Try
      RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessACTRCVDepartment
    Catch expt As Exception

    End Try

    Try
      RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeoutDept
    Catch expt As Exception

    End Try

    _IsSearching = False
    _IsProcessing = False

  End Sub


  ''' <summary>
  ''' The order matters: GetUserSec must run first because LoadHardCodedDropDowns and the month
  ''' logic read userSecBMINVC. GetACTRCVDepartment returns only after the department list is filled
  ''' or the request times out.
  ''' </summary>
  Private Sub ucBMI010_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Dim mth As Integer

    qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnPlanCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnLevelCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnPlanRange.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
    qbttnPackageLevel.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()

    GetUserSec()
    LoadHardCodedDropDowns()
    GetACTRCVDepartment(EntryPoint._MySocketProxy)

    ' If no departments arrived, the combo box is empty and setting index 0 throws. The catch lets
    ' loading continue.
    Try
      CType(qcbDept, ComboBox).SelectedIndex = 0
    Catch ex As Exception

    End Try

    ' Characters 8–10 of the security string hold the starting month abbreviation. If they are
    ' blank, January (month 1) is used. Otherwise, for example "JUL" there gives
    ' MonthFromAbbr("JUL") and the label text "Year Starts on Month: JUL".
    If userSecBMINVC.Length < 12 OrElse userSecBMINVC.Substring(8, 3).Trim().Length < 1 Then
      mth = 1
      CType(qlcMonthStart, Label).Text = "Year Starts on Month: JAN"
    Else
      mth = MonthFromAbbr(userSecBMINVC.Substring(8, 3))
      CType(qlcMonthStart, Label).Text = "Year Starts on Month: " & userSecBMINVC.Substring(8, 3)
    End If

    MonthCycles = CreateMonthCycles(mth)

  End Sub

  ''' <summary>
  ''' Fills the fixed drop-downs and selects the first item of each. The mode and process-option
  ''' lists depend on userSecBMINVC.
  ''' </summary>
  Private Sub LoadHardCodedDropDowns()

    qcmbBxSort.Clear()
    qcmbBxSort.AddItem("Employee Name", "1")
    qcmbBxSort.AddItem("Bargaining Unit/Name", "2")
    qcmbBxSort.AddItem("Benefit Status/Name", "3")
    CType(qcmbBxSort, ComboBox).SelectedIndex = 0

    'Report Mode
    qcbMode.Clear()
    qcbMode.AddItem("Report Only", "1")
    ' "Create and Report" is offered only when character 0 is "Y" and characters 5–6 are "YY".
    ' Otherwise "Report Only" is the sole mode.
    If (userSecBMINVC.Substring(0, 1) = "Y" And userSecBMINVC.Substring(5, 2) = "YY") Then qcbMode.AddItem("Create and Report", "2")
    CType(qcbMode, ComboBox).SelectedIndex = 0

    'Inventory Cycle
    qcbInvCycle1.Clear()
    qcbInvCycle1.AddItem("Annual", "AN")
    qcbInvCycle1.AddItem("Semi-Annual", "SA")
    qcbInvCycle1.AddItem("Quarterly", "QT")
    qcbInvCycle1.AddItem("Monthly", "MO")
    qcbInvCycle1.AddItem("Bi-Monthly", "BM")
    CType(qcbInvCycle1, ComboBox).SelectedIndex = 0

    qcbInvCycle2.Clear()
    ' The first item of qcbInvCycle2 through qcbInvCycle5 is blank and selected by default, so
    ' extra cycles start empty. Only qcbInvCycle1 must hold a real cycle.
    qcbInvCycle2.AddItem("  ", "  ")
    qcbInvCycle2.AddItem("Annual", "AN")
    qcbInvCycle2.AddItem("Semi-Annual", "SA")
    qcbInvCycle2.AddItem("Quarterly", "QT")
    qcbInvCycle2.AddItem("Monthly", "MO")
    qcbInvCycle2.AddItem("Bi-Monthly", "BM")
    CType(qcbInvCycle2, ComboBox).SelectedIndex = 0

    qcbInvCycle3.Clear()
    qcbInvCycle3.AddItem(" ", "  ")
    qcbInvCycle3.AddItem("Annual", "AN")
    qcbInvCycle3.AddItem("Semi-Annual", "SA")
    qcbInvCycle3.AddItem("Quarterly", "QT")
    qcbInvCycle3.AddItem("Monthly", "MO")
    qcbInvCycle3.AddItem("Bi-Monthly", "BM")
    CType(qcbInvCycle3, ComboBox).SelectedIndex = 0

    qcbInvCycle4.Clear()
    qcbInvCycle4.AddItem(" ", "  ")
    qcbInvCycle4.AddItem("Annual", "AN")
    qcbInvCycle4.AddItem("Semi-Annual", "SA")
    qcbInvCycle4.AddItem("Quarterly", "QT")
    qcbInvCycle4.AddItem("Monthly", "MO")
    qcbInvCycle4.AddItem("Bi-Monthly", "BM")
    CType(qcbInvCycle4, ComboBox).SelectedIndex = 0

    qcbInvCycle5.Clear()
    qcbInvCycle5.AddItem(" ", "  ")
    qcbInvCycle5.AddItem("Annual", "AN")
    qcbInvCycle5.AddItem("Semi-Annual", "SA")
    qcbInvCycle5.AddItem("Quarterly", "QT")
    qcbInvCycle5.AddItem("Monthly", "MO")
    qcbInvCycle5.AddItem("Bi-Monthly", "BM")
    CType(qcbInvCycle5, ComboBox).SelectedIndex = 0

    'Process Option
    qcbProcessOption.Clear()

    ' Character 7 sets the process options. "1" adds Bypass Duplicates; "2" adds both Bypass and
    ' Override; any other value leaves only Standard.
    Select Case userSecBMINVC.Substring(7, 1)
      Case "1"
        qcbProcessOption.AddItem("Standard - All edits", "S")
        qcbProcessOption.AddItem("Bypass Duplicates", "B")
      Case "2"
        qcbProcessOption.AddItem("Standard - All edits", "S")
        qcbProcessOption.AddItem("Bypass Duplicates", "B")
        qcbProcessOption.AddItem("Override - Duplicates Posted", "O")
      Case Else
        qcbProcessOption.AddItem("Standard - All edits", "S")
    End Select
    CType(qcbProcessOption, ComboBox).SelectedIndex = 0

    qcbSelect.Clear()
    qcbSelect.AddItem("Include Selected Employees", "I")
    qcbSelect.AddItem("Exclude Selected Employees", "E")
    CType(qcbSelect, ComboBox).SelectedIndex = 0

    qcmbSection125.Clear()
    ' Each Yes/No filter starts on a blank item whose value is a single space.
    qcmbSection125.AddItem("", " ")
    qcmbSection125.AddItem("Yes", "Y")
    qcmbSection125.AddItem("No", "N")
    CType(qcmbSection125, ComboBox).SelectedIndex = 0

    qcmbPrimary.Clear()
    qcmbPrimary.AddItem("", " ")
    qcmbPrimary.AddItem("Yes", "Y")
    qcmbPrimary.AddItem("No", "N")
    CType(qcmbPrimary, ComboBox).SelectedIndex = 0

    qcmbCobra.Clear()
    qcmbCobra.AddItem("", " ")
    qcmbCobra.AddItem("Yes", "Y")
    qcmbCobra.AddItem("No", "N")
    CType(qcmbCobra, ComboBox).SelectedIndex = 0

  End Sub

  ''' <summary>
  ''' Each lookup button opens a non-modeless frmMasterFileSelect for one master-file kind. It
  ''' passes the first six characters of frmReport.selTree and hands the form a reference back to
  ''' frmReport.
  ''' </summary>
  Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles qbttnBU.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnRC_Click(sender As Object, e As EventArgs) Handles qbttnRC.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) Handles qbttnBenefitStatus.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles qbttnPlanCode.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles qbttnLevelCode.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnPlanRange_Click(sender As Object, e As EventArgs) Handles qbttnPlanRange.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnPackageCode_Click(sender As Object, e As EventArgs) Handles qbttnPackageCode.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  Private Sub qbttnPackageLevel_Click(sender As Object, e As EventArgs) Handles qbttnPackageLevel.Click
    Dim blah = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package level code", "")
    blah._frmReport = frmReport
    blah.Show()
  End Sub

  ''' <summary>
  ''' Builds the request into msgSend, in this order: "00", division padded to 3 digits, year padded
  ''' to 4, site padded to 4, 37 spaces, the task string, then the report data. For example, a
  ''' division of "7" becomes "007". PadLeft does not shorten longer values, so oversized fields
  ''' shift everything after them.
  ''' </summary>
  Public Shared Sub Send(ByRef msgSend As String)

    Dim adminInfo As String = "00"
    Dim diNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
    Dim yr As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
    Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

    Dim latFlipTask As String = "bmi010st.!pjsch.!pact         "
    Dim lpTaskSpace As String = ""
    Dim counter As Integer = 1

    ' The loop starts at 1 and stops once the counter passes 37, so it appends exactly 37 spaces.
    Do
      lpTaskSpace &= " "
      counter = counter + 1
    Loop Until counter > 37


    ' Reads the report fields through frmReport.BMI010 because Send is Shared and has no instance
    ' of its own.
    Dim rptData As String = frmReport.BMI010.GetData()
    msgSend = adminInfo & diNo & yr & site & lpTaskSpace & latFlipTask & rptData


  End Sub

End Class
