' Drives the parameter screen for the PAY9SB payroll report. On load it fills the fields from a
' fixed-position settings string. Send then packs the fields, with a session header, into one
' fixed-width request message. The credit account can be typed in or picked from an external
' account lookup. A background worker polls that lookup for the chosen account and hands it back
' to the UI thread through BeginInvoke. The account editor must be set up before strDefaultAcct is
' captured on load, because GetData and ClearField both compare against or restore that captured
' value.
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase
Imports QSSSystem.Databases
Imports System.Threading

Public Class ucPAY9SB
    Private source As String
    Private holdLDistrictName As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' Backing table for the mode combo: key "2" is Report Only and key "1" is Report and Update.
    ''' </summary>
    Dim _dtReportType As New DataTable
    Friend retrieve As String = ""
    ''' <summary>
    ''' Off-screen account control used by GetData to turn the on-screen account text into its clip
    ''' text before comparing.
    ''' </summary>
    Private internalAcctControl As New QSSAccountClass

    'Start: Adding AccountClass in VOLDED values
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    'End

    Private Sub ucBM0220_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.qbttnPayType.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        Me.qbttnStaDed.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap

        'Clear dates at runtime
        qdateHistoryFrom.ClearDate()
        qdateHistoryTo.ClearDate()
        ' Must run before SetDefaults, which sets qcmbMode.SelectedValue and needs the combo to
        ' already be bound to its keys.
        Call LoadHardCodedDropDowns()

        'Adding AccountClass in VOLDED values
        SetUpAccountDataEntry(qacCreditAccount, EntryPoint.CurrentDistRecord) 'Moved to procedure 

        ' Records the clip text of the freshly configured, empty account field, so that GetData
        ' can tell whether the user entered anything.
        strDefaultAcct = qacCreditAccount.ClipText()


        Call SetDefaults()

    End Sub

    ''' <summary>
    ''' Reads the PAY9SB settings string by position: 0 is mode, 1-8 and 9-16 are CCYYMMDD dates,
    ''' 17-18 fiscal year, 19-22 pay type, 23-28 sta ded, 29-34 schedule, 35 the term flag, and
    ''' 36-55 five 4-character voluntary deductions. A string shorter than 56 characters makes
    ''' Substring throw.
    ''' </summary>
    Private Function SetDefaults() As String

        qcmbMode.SelectedValue = _SecuritySettings("PAY9SB").ToString.Substring(0, 1)

        ' A mode character that matches no combo key leaves SelectedValue as Nothing, so Report
        ' Only ("2") is used instead.
        If qcmbMode.SelectedValue Is Nothing Then
            qcmbMode.SelectedValue = "2"
        End If

        qdateHistoryFrom.Value() = getDateFromCCYYMMDDString(_SecuritySettings("PAY9SB").ToString.Substring(1, 8))

        qdateHistoryTo.Value() = getDateFromCCYYMMDDString(_SecuritySettings("PAY9SB").ToString.Substring(9, 8))

        qtxtFiscalYear.Text = _SecuritySettings("PAY9SB").ToString.Substring(17, 2)

        qtxtBxPayType1.Text = _SecuritySettings("PAY9SB").ToString.Substring(19, 4)

        qtxtStaDed1.Text = _SecuritySettings("PAY9SB").ToString.Substring(23, 6)

        ' Only the first schedule slot comes from settings; the remaining elements stay Nothing.
        Dim schedule(10) As String
        schedule(0) = _SecuritySettings("PAY9SB").ToString.Substring(29, 6)
        UcMFPaySchedules1.SetValues(schedule)

        qchckBxTerm.Checked = IIf(_SecuritySettings("PAY9SB").ToString.Substring(35, 1) = "Y", True, False)

        Dim volDed(10) As String
        For index As Integer = 0 To 4
            ' Each deduction takes 4 characters, e.g. index 2 reads Substring(44, 4).
            volDed(index) = _SecuritySettings("PAY9SB").ToString.Substring(36 + (index * 4), 4)
        Next
        UcMFVolDed1.SetValues(volDed)

        Return ""
    End Function

    Private Sub LoadHardCodedDropDowns()
        With _dtReportType
            .Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim row As DataRow
            row = _dtReportType.NewRow
            row("Key") = "2"
            row("Description") = "Report Only"
            _dtReportType.Rows.Add(row)

            row = _dtReportType.NewRow
            row("Key") = "1"
            row("Description") = "Report and Update"
            _dtReportType.Rows.Add(row)

            qcmbMode.DataSource = _dtReportType
            qcmbMode.ValueMember = "Key"
            qcmbMode.DisplayMember = "Description"
            qcmbMode.SelectedValue = "2"
        End With
    End Sub

    ''' <summary>
    ''' Builds MMDDYYYY by zero-padding month and day, e.g. month 3, day 7 gives "0307" followed by
    ''' the four-digit year.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim str As String = ""
        If myDate.Month.ToString.Length < 2 Then
            str = str & "0" & myDate.Month.ToString
        Else
            str = str & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            str = str & "0" & myDate.Day.ToString
        Else
            str = str & myDate.Day.ToString
        End If

        str = str & myDate.Year.ToString

        Return str
    End Function

    ''' <summary>
    ''' Reads from the frmReport.PAY9SB instance rather than Me. The field order differs from the
    ''' settings layout: title(30), mode, from date, 2 spaces, to date, 2 spaces, five deductions(4
    ''' each), term, fiscal year, pay type, sta ded, schedule, 46 spaces, account(40).
    ''' PadRight/PadLeft only widen, so a longer entry shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim str As New Text.StringBuilder(4000)

        With frmReport.PAY9SB
            str.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " ", True))

            str.Append(.qcmbMode.SelectedValue.ToString)
            str.Append(getMMDDCCYYStringFromDate(.qdateHistoryFrom.DateOnScreen))
            str.Append(Space(2))
            str.Append(getMMDDCCYYStringFromDate(.qdateHistoryTo.DateOnScreen))
            str.Append(Space(2))

            Dim arrVolDed(10) As String
            arrVolDed = .UcMFVolDed1.GetValues(True)

            For index As Integer = 0 To 4
                str.Append(arrVolDed(index).ToString.PadRight(4, " "))
            Next

            str.Append(IIf(.qchckBxTerm.Checked, "Y", "N"))

            ' Left-pads with zeros, so fiscal year "5" becomes "05".
            str.Append(.qtxtFiscalYear.Text.ToString.PadLeft(2, "0"))
            str.Append(.qtxtBxPayType1.Text.ToString.PadRight(4, " "))
            str.Append(.qtxtStaDed1.Text.ToString.PadRight(6, " "))

            Dim arrSchedules(10) As String
            arrSchedules = .UcMFPaySchedules1.GetValues(True)
            str.Append(arrSchedules(0).PadRight(6, " "))
            str.Append(Space(46))


            internalAcctControl.Text = .qacCreditAccount.Text.ToString
            ' An account left at the default clip text is sent as 40 spaces; otherwise its clip
            ' text is fitted to 40 characters by GetFixedLengthString.
            If internalAcctControl.ClipText <> Declarations.strDefaultAcct Then
                str.Append(CoreRoutines.GetFixedLengthString(internalAcctControl.ClipText.ToString, 40, "?", True))
            Else
                str.Append(Space(40))
            End If
        End With

        Return str.ToString

    End Function

    ''' <summary>
    ''' Builds the full message into msgSend: "00", district padded to 3, year to 4, site to 4, 37
    ''' spaces, the 30-character file list, then GetData's body. For example, UserDiNo "7" becomes
    ''' "007".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim appCode As String
        Dim diNo As String
        Dim cpYear As String
        Dim cpSite As String
        Dim updFileName As String

        appCode = "00"
        diNo = QSSClass.UserDiNo.PadLeft(3, CChar("0"))
        cpYear = QSSClass.UserYear.PadLeft(4, CChar("0"))
        cpSite = QSSClass.UserSite.PadLeft(4, CChar("0"))
        ' Trailing spaces keep this field at 30 characters so the data that follows starts at a
        ' fixed offset.
        updFileName = "pay9sbst.!pjsch.!pact         "

        Dim data As String = frmReport.PAY9SB.GetData()
        msgSend = appCode & diNo & cpYear & cpSite & Space(37) & updFileName & data
    End Sub

    ''' <summary>
    ''' Returns every field to its blank state, sets the mode back to Report Only and puts the
    ''' account back to the default clip text captured on load.
    ''' </summary>
    Public Sub ClearField()

        qtxtBxRpTitle.Text = ""
        qcmbMode.SelectedValue = "2"


        qdateHistoryFrom.ClearDate()
        qdateHistoryTo.ClearDate()

        UcMFVolDed1.ClearField()

        qchckBxTerm.Checked = False

        qtxtFiscalYear.Text = ""
        qtxtBxPayType1.Text = ""

        qtxtStaDed1.Text = ""

        UcMFPaySchedules1.ClearField()

        qacCreditAccount.ClipText() = Declarations.strDefaultAcct  'Adding AccountClass in VOLDED values

    End Sub

    ''' <summary>
    ''' Only warns; focus still leaves the field and the invalid account stays in place.
    ''' </summary>
    Private Sub qacCreditAccount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qacCreditAccount.LostFocus

        Dim accountStatusMsg As New System.Windows.Forms.ToolStripStatusLabel
        accountStatusMsg.Text = " "
        accountStatusMsg.Tag = " "

        ' Validating account using DB Master File
        If Not modValidations.ValidateAccount(accountStatusMsg, QSSClass.UserDiNo, QSSClass.UserYear, qacCreditAccount.ClipText, False, False, 0) Then
            MsgBox("Please enter a valid Account", MsgBoxStyle.Exclamation, "Enter AccountClass")
        End If

    End Sub

#Region "OM GL Account Look Up"
    ''' <summary>
    ''' Opens the shared GL account lookup with the user's session and district/year, then starts
    ''' the poller that waits for the lookup's result.
    ''' </summary>
    Private Sub LaunchAccountLookup()

        Cursor.Current = Cursors.WaitCursor
        frmMain.DisplayStatus("Loading account lookup")
        Application.DoEvents()

        GLLookupWrapper.DontReturnAcct = False
        GLLookupWrapper.SessionID = QSSClass.SessionID
        GLLookupWrapper.UserDI = QSSClass.UserDiNo
        GLLookupWrapper.UserYR = QSSClass.UserYear
        GLLookupWrapper.UserSite = QSSClass.UserSite
        GLLookupWrapper.DATAName = String.Concat("AccountEntryList", QSSClass.UserDiNo, QSSClass.UserYear)
        ' A nonzero InitLookup result is treated as the lookup already being open elsewhere, and
        ' nothing is shown.
        If GLLookupWrapper.InitLookup <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
        Else
            Try
                frmMain.DisplayStatus("")
                GLLookupWrapper.ShowLookUp(Nothing)
                ' The busy check keeps at most one polling loop running when the lookup is opened
                ' again.
                If Not BackgroundWorker2.IsBusy Then
                    BackgroundWorker2.RunWorkerAsync()
                End If
            Catch ex As Exception

            End Try
        End If
        frmMain.DisplayStatus("")
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Runs off the UI thread and checks AccountReturned every 100 ms until it is non-blank; there
    ''' is no timeout, so the loop ends only on a non-blank value or an exception.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            Dim AcctClipText As String = ""

            While AcctClipText.Trim.Length <= 0
                AcctClipText = GLLookupWrapper.AccountReturned
                Thread.Sleep(100)
            End While
            UpdateAccountClass(AcctClipText)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub UpdateAccountClass(ByVal clipText As String)

        ' BeginInvoke queues the control update onto the UI thread, because worker threads must
        ' not touch controls directly.
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), clipText)
        Application.DoEvents()

    End Sub

    Private Sub UpdateClipText(ByVal clipText As String)
        ' Reads the value again from GLLookupWrapper.AccountReturned instead of using the clipText
        ' argument.
        Me.qacCreditAccount.ClipText() = GLLookupWrapper.AccountReturned
    End Sub

#End Region

    ''' <summary>
    ''' Copies the district's account layout (field count, and per field its length, delimiter and
    ''' numeric flag) into the editor and names its lookup data. On Error Resume Next skips any
    ''' failing step and carries on.
    ''' </summary>
    Friend Sub SetUpAccountDataEntry(ByRef actin As QSSAccountClassEditingControl, ByVal Districtin As GLDSYS.DISTRICT)
        On Error Resume Next
        Dim actLookUpDB As String

        Dim cnt2 As Integer
        actin.FldCount = Districtin.AcNoFields
        For cnt2 = 0 To Districtin.AcNoFields - 1
            actin.FldLen(cnt2) = Districtin.AcFieldLen(cnt2)
            actin.FldDelimiter(cnt2) = Districtin.AcFieldDelim(cnt2)
            actin.FldNumeric(cnt2) = IIf(Districtin.AcFieldType(cnt2) = "N", True, False)
        Next

        actin.AcctTitle = Districtin.AcctTitle
        actin.AllowLookUp = True

        ' District and year are zero-padded to two digits, e.g. district 5 and year 24 give
        ' "AccountEntryList0524".
        actLookUpDB = "AccountEntryList" & String.Format("{0:00}", CInt(Districtin.No)) & String.Format("{0:00}", CInt(QSSClass.UserYear))

        actin.DataName = actLookUpDB
        actin.Setup()

    End Sub

    Private Sub qacCreditAccount_RequestLookUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles qacCreditAccount.RequestLookUp
        LaunchAccountLookup()
    End Sub

    Private Sub qbttnStaDed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnStaDed.Click
        ' Opens the master-file picker for standard deductions, tied to frmReport so the picker
        ' has that form to work with.
        Dim frmLkp As New frmMasterFileSelect("pay9sb", "Sta Ded", "")
        frmLkp._frmReport = frmReport
        frmLkp.Show()
    End Sub

    Private Sub qbttnPayType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayType.Click
        Dim frmLkp As New frmMasterFileSelect("pay9sb", "pay type", "")
        frmLkp._frmReport = frmReport
        frmLkp.Show()
    End Sub

End Class
