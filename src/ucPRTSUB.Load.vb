' Sets up a report-criteria control when it loads. For the prt200 report, or when the server data
' type is not QDBI, it hides the retirement-system, salary-schedule and control-group inputs and
' removes the security tab. It then assigns button icons, builds the grids and drop-downs, and
' applies per-user defaults. GetUserSec fills the per-user parameter strings that the default
' block reads one character at a time to enable controls and pre-check boxes. LoadDistrictDropdown
' selects the logged-on user's district, and pressing Enter in the first grid column opens the
' account lookup.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases.QSSCUSTM
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.Databases.ACCPAC
Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    Private Sub ucBM0210_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ACS18-22
        If frmReport.selTree = "prt200" _
            OrElse EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Then

            tabctrlReports.TabPages.RemoveByKey("tabSecurity")
            qbttnControlGroup.Visible = False
            qbttnSalarySchedule.Visible = False
            qbttnRetSystem.Visible = False
            TeltanorLabel16.Visible = False
            TeltanorLabel18.Visible = False
            TeltanorLabel19.Visible = False

            Dim index As Integer = 0
            Dim Key As String

            ' Each name qtxtRetSys1–15, qtxtSalSched1–15 and qtxtControlGroup1–12 must exist
            ' directly in TabPage1.Controls as a TELTANORTextBox, because the Visible assignment
            ' is made on whatever the key lookup returns.
            For index = 1 To 15
                Key = "qtxtRetSys" & index.ToString()
                DirectCast(Me.TabPage1.Controls(Key), TELTANORTextBox).Visible = False

                Key = "qtxtSalSched" & index.ToString()
                DirectCast(Me.TabPage1.Controls(Key), TELTANORTextBox).Visible = False
            Next

            For index = 1 To 12
                Key = "qtxtControlGroup" & index.ToString()
                DirectCast(Me.TabPage1.Controls(Key), TELTANORTextBox).Visible = False
            Next

        End If
        qbttnPaySched.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPaySched2.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnStaDed.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayType2.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnStaDed2.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnEmpType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        qbttnControlGroup.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnSalarySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRetSystem.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        Me.grdMain.FileSaveLocation = TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"

        ' GetUserSec must run before the flag checks further down, which read _usersecPRTSUB. The
        ' district combo is filled here so that those checks can then disable it.
        GetUserSec()
        LoadFieldList()
        FormatMainGrid()
        SetupGridAcct()
        LoadGrid()
        FormatFileGrid()

        LoadDistrictDropdown()

        'Set default values here
        LoadHardCodedDropDowns()

        qdtpFrom.ClearDate()
        qdtpTo.ClearDate()


        qtxtSourceYear.Text = TELTANORClass.UserYear
        qtxtPositionFrom.Text = "000000"
        qtxtPositionTo.Text = "999999"

        ' Positions are 1-based, so Mid(s, 2, 1) is the second character. If no PRTSUB record
        ' exists, the string stays 70 spaces, character 2 is " ", and the combo is disabled unless
        ' character 1 is a lowercase "y".
        If Mid(_usersecPRTSUB, 2, 1) <> "Y" And Mid(_usersecPRTSUB, 1, 1) <> "y" Then
            qcmbDistrict.Enabled = False
        End If

        If Mid(_usersecPRTSUB, 3, 1) <> "Y" And Mid(_usersecPRTSUB, 1, 1) <> "y" Then
            qtxtSourceYear.Enabled = False
        End If

        ' Terminated records are included unless character 7 is "N" or character 6 is "n". A
        ' parameter string shorter than 7 characters makes Mid return "", which is not "N", so the
        ' box is checked.
        If Mid(_usersecPRTSUB, 7, 1) <> "N" And Mid(_usersecPRTSUB, 6, 1) <> "n" Then
            qchkInclTerm.Checked = True
        End If

        ' Each of these three boxes starts checked when its own position (8, 9 or 10) holds "Y" or
        ' when character 6 is a lowercase "y".
        If Mid(_usersecPRTSUB, 8, 1) = "Y" Or (Mid(_usersecPRTSUB, 6, 1)) = "y" Then
            qchkInclStartEndDates.Checked = True
        End If

        If Mid(_usersecPRTSUB, 9, 1) = "Y" Or (Mid(_usersecPRTSUB, 6, 1)) = "y" Then
            qchkInclCancelled.Checked = True
        End If

        If Mid(_usersecPRTSUB, 10, 1) = "Y" Or (Mid(_usersecPRTSUB, 6, 1)) = "y" Then
            'ACS18-13
            qchkInclPayTransfers.Checked = True
        End If

        ' Characters 5 and 6 form the file mnemonic when they are not blank. For example, "   XAB"
        ' gives "AB", while an all-space string or one shorter than 5 characters falls back to
        ' "PA".
        If Mid(_usersecPRTSUB, 5, 2).Trim() <> "" Then
            qtxtFileMnemonic.Text = Mid(_usersecPRTSUB, 5, 2)
        Else
            qtxtFileMnemonic.Text = "PA"
        End If
        ' Building pay lines stays enabled only when character 4 is "Y" or "F". Any other value,
        ' including a blank, disables the combo.
        If Mid(_usersecPRTSUB, 4, 1) <> "Y" Then
            If Mid(_usersecPRTSUB, 4, 1) <> "F" Then
                qcmbBuildPayLines.Enabled = False
            End If
        End If
        qtxtPLPayType.Text = "RET"

        qchkIncludeTotals.Checked = True

        qtxtTargetYear.Text = TELTANORClass.UserYear

        UcMFAccountFields1.SetFieldLengths()
    End Sub


    'ACS18-76
    Private Sub GetUserSec()
        Dim DistUsersecRetriever As Dictionary(Of String, IMasterfileRetriever)
        DistUsersecRetriever = New Dictionary(Of String, IMasterfileRetriever)
        'ACS18-48
        Dim isDMSUser As Boolean = False

        DistUsersecRetriever = QSSXDSProxy.USERSECRequestAll(New USERSEC256(CStr(Nothing)), EntryPoint._MySocketProxy.ServerDataType, isDMSUser)

        ' These 70-space defaults remain in place for any program whose record is absent from the
        ' retrieved set, so the later Mid checks always see blanks rather than Nothing.
        _usersecPRTSUB = Space(70)
        _usersecPRT030 = Space(70)
        _usersecPRT300 = Space(70)

        For Each usersecKvp As KeyValuePair(Of String, IMasterfileRetriever) In DistUsersecRetriever
            ' Each key is normalised to eight characters and trimmed before comparison. Each of
            ' the three program names is tested separately, so one record can set only the field
            ' whose name it matches.
            If CoreRoutines.GetFixedLengthString(usersecKvp.Key.Trim(), 8, CChar(Space(1)), True).Trim = "PRTSUB" Then
                _usersecPRTSUB = CoreRoutines.GetFixedLengthString(DirectCast(usersecKvp.Value, USERSEC256).Parms.TrimEnd(), 70, CChar(Space(1)), True).TrimEnd()
            End If

            If CoreRoutines.GetFixedLengthString(usersecKvp.Key.Trim(), 8, CChar(Space(1)), True).Trim = "PRT030" Then
                _usersecPRT030 = CoreRoutines.GetFixedLengthString(DirectCast(usersecKvp.Value, USERSEC256).Parms.TrimEnd(), 70, CChar(Space(1)), True).TrimEnd()
            End If

            If CoreRoutines.GetFixedLengthString(usersecKvp.Key.Trim(), 8, CChar(Space(1)), True).Trim = "PRT300" Then
                _usersecPRT300 = CoreRoutines.GetFixedLengthString(DirectCast(usersecKvp.Value, USERSEC256).Parms.TrimEnd(), 70, CChar(Space(1)), True).TrimEnd()
            End If
        Next

        If frmReport.selTree = "prt300" Then

            ' For the prt300 report, the strings are padded to 70 with "^" and their spaces are
            ' turned into "^". Every position then shows visibly; for example, "Y N" becomes "Y^N"
            ' followed by 67 "^".
            Me.txtPRTSUB.Text = _usersecPRTSUB.ToString.PadRight(70, "^"c).Replace(" ", "^")
            Me.txtPRT030.Text = _usersecPRT030.ToString.PadRight(70, "^"c).Replace(" ", "^")
            Me.txtChangePRT030.Text = _usersecPRT030.ToString.PadRight(70, "^"c).Replace(" ", "^")
            Me.txtPRT300.Text = _usersecPRT300.ToString.PadRight(70, "^"c).Replace(" ", "^")
            Me.txtChangePRT300.Text = _usersecPRT300.ToString.PadRight(70, "^"c).Replace(" ", "^")

            ' The panel for changing the strings is shown only on a QDBI server.
            If EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Then
                grpboxChangeUsersec.Visible = False
            End If
        End If
    End Sub

    Private Sub LoadDistrictDropdown()

        Dim comboToLoad As TELTANORComboBox
        Dim cDistName As String = Nothing
        Dim sBuildString As New System.Text.StringBuilder
        Dim intFoundPos As Integer

        comboToLoad = Me.qcmbDistrict
        comboToLoad.Items.Clear()

        For Each objDist As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
            Dim curDINo As String = (CType(objDist.Value, DISTRICT)).No
            ' The user's own district name is captured even when that district is not allowed,
            ' because the fallback items below need it.
            If (curDINo = TELTANORClass.UserDiNo) Then
                holdLDistrictName = (CType(objDist.Value, DISTRICT)).Name
            End If

            If IsDistrictAllowed(curDINo) Then
                cDistName = curDINo & " - " & CType(objDist.Value, DISTRICT).Name

                ' Items already present are skipped, so two dictionary entries with the same
                ' number and name yield one item.
                If Not comboToLoad.Items.Contains(cDistName) Then comboToLoad.Items.Add(cDistName)
            End If
        Next

        ' When no district is allowed, the user's own district becomes the only choice.
        If comboToLoad.Items.Count = 0 Then
            comboToLoad.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
        End If

        intFoundPos = -1
        For Z As Integer = 0 To comboToLoad.Items.Count - 1
            ' Items are matched on their code up to the " - " separator, so district codes of
            ' any length match only their own item.
            If CType(comboToLoad.Items.Item(Z), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                comboToLoad.SelectedIndex = Z
                intFoundPos = Z

                ' The selected index is stored in _intholdlogongdistpos, and returning here skips
                ' the fallback below.
                _intholdlogongdistpos = Z
                Return
            End If
        Next

        ' When the allowed list lacks the user's district, it is appended at the end and selected.
        ' holdLDistrictName keeps its earlier value if the dictionary has no entry for that
        ' district.
        If intFoundPos < 0 Then
            comboToLoad.Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            For Z As Integer = 0 To comboToLoad.Items.Count - 1
                If CType(comboToLoad.Items.Item(Z), String).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    comboToLoad.SelectedIndex = Z
                    intFoundPos = Z

                    _intholdlogongdistpos = Z
                    Return
                End If
            Next
        End If
        comboToLoad = Nothing
    End Sub


    Private Sub grdMain_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdMain.KeyDown
        ' Key value 13 is Enter; every other key is ignored.
        If e.KeyValue <> 13 Then 'Exit if key pressed was not ENTER
            Exit Sub
        End If

        If grdMain.ColIndex <> grdMain.Columns(0).Index Then 'account column
            Exit Sub
        End If

        ' Any exception from the lookup is shown as a message box, so it does not leave the key
        ' handler.
        Try 'account#
            Call LaunchAccountLookup() 'look up account
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
