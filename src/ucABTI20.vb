' Collects the parameters for an absence report run and turns them into a fixed-width request
' string for the server. Load clears both dates and fills the run-mode list. Send builds a prefix
' from a sign, the user's padded district, year and site, 37 blanks and the report header, then
' appends what GetData returns. Both Send and GetData read from frmReport.ABTI20, not from the
' calling instance, so that shared control must hold the user's entries. ClearField resets the
' inputs for a new run.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucABTI20
    Private source As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""
    ''' <summary>
    ''' Backs the mode combo: key "1" means Report Only and key "2" means Post Absences and Report.
    ''' The selected key becomes the first character of GetData's output.
    ''' </summary>
    Dim _dtRunMode As New DataTable

    Private Sub ucABTI20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateArchive.ClearDate()
        qdateSkipDates.ClearDate()
        qbttnMain.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        LoadHardCodedDropDowns()
    End Sub
    Private Sub LoadHardCodedDropDowns()
        With _dtRunMode
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim drRow As DataRow
            drRow = .NewRow()
            drRow.Item("Key") = "1"
            drRow.Item("Description") = "Report Only"
            .Rows.Add(drRow)
            drRow = .NewRow()
            drRow.Item("Key") = "2"
            drRow.Item("Description") = "Post Absences and Report"
            .Rows.Add(drRow)
        End With
        qcmbMode.DataSource = _dtRunMode
        qcmbMode.ValueMember = "Key"
        qcmbMode.DisplayMember = "Description"
        ' Report Only is the default here, and ClearField restores the same default.
        qcmbMode.SelectedValue = "1"
    End Sub

    Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnMain.Click
        ' Passes the first six characters of frmReport.selTree, so selTree must hold at least six
        ' characters or Substring throws.
        Dim frm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "absence reason main", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        Dim ctr As Int32
        Dim Sign As String = "00"

        Dim UserDiNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim UserYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim UserSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim Header As String = "abti20st.!pjsch.!pact         " ' report number

        Dim TrailingBlanks As String = ""
        ' Sign (2), district (3), year (4), site (4) and these 37 blanks put the header at offset
        ' 50. For example, a district of "7" becomes "007".
        For ctr = 1 To 37
            TrailingBlanks &= " "c
        Next

        Dim Data As String = frmReport.ABTI20.GetData()

        ' The result is returned through the ByRef parameter.
        msgSend = Sign & UserDiNo & UserYear & UserSite & TrailingBlanks & Header & Data

    End Sub
    ''' <summary>
    ''' Concatenates the fields into the data format
    ''' to be sent to the server
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New System.Text.StringBuilder(4000)
        With frmReport.ABTI20
            strData.Append(.qcmbMode.SelectedValue)
            strData.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            strData.Append(getMMDDCCYYStringFromDate(.qdateSkipDates.DateOnScreen))
            strData.Append(Space(10))
            ' Six characters with a two-digit year, followed by four blanks of filler.
            strData.Append(.qdateArchive.DateOnScreen.ToString("MMddyy"))
            strData.Append(Space(4))
            Dim ctr As Int32

            Dim arrSingle(20) As String

            'Get the values from the user selection of plan code/extension
            For ctr = 1 To 9
                ' Controls are looked up by name, so renaming any qtxtExt or qtxtMain box breaks
                ' the lookup. Each of the nine pairs sends the extension and then the main code, 2
                ' characters each, 36 in total.
                Dim strCtrl As String = "qtxtExt" & ctr.ToString
                Dim txt As TELTANORTextBox = CType(.GroupBox1.Controls(strCtrl), TELTANORTextBox)
                ' Numeric entries are zero-filled on the left, so "5" becomes "05". Other entries
                ' are blank-filled on the right, so "A" becomes "A ". Neither pad shortens a
                ' longer value.
                If IsNumeric(Trim(txt.Text)) Then
                    strData.Append(txt.Text.PadLeft(2, "0"c))
                Else
                    strData.Append(txt.Text.PadRight(2, " "c))
                End If
                strCtrl = "qtxtMain" & ctr.ToString
                txt = CType(.GroupBox1.Controls(strCtrl), TELTANORTextBox)
                If IsNumeric(Trim(txt.Text)) Then
                    strData.Append(txt.Text.PadLeft(2, "0"c))
                Else
                    strData.Append(txt.Text.PadRight(2, " "c))
                End If
            Next ctr
            arrSingle = .UcMFWorkLocation1.GetValues(True)
            ' Twenty 4-character work-location slots make 80 characters. An empty slot is sent as
            ' four blanks so later fields keep their positions, for example "12" becomes "0012".
            For ctr = 0 To 19
                If Trim(arrSingle(ctr)) <> "" Then
                    strData.Append(arrSingle(ctr).PadLeft(4, "0"c))
                Else
                    strData.Append(Space(4))
                End If
            Next ctr
            ' A single Y or N flag for the duplicates option.
            If .qchkDuplicates.Checked Then
                strData.Append("Y")
            Else
                strData.Append("N")
            End If
            'Begin Leave Types....
            arrSingle = .UcMFLeaveGroup1.GetValues(True)
            ' Ten leave-group codes of 2 characters each, followed by 18 blanks of filler.
            For ctr = 0 To 9
                strData.Append(arrSingle(ctr).PadRight(2, " "c))
            Next ctr
            strData.Append(Space(18))
            'File Layout for AI20
            If EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Then
                ' The non-QDBI layout is 17 characters, an 8-character name plus ".HISTORY" and a
                ' trailing blank. An empty name sends 17 blanks so the width stays the same.
                If Not .qtxtDataFile.Text Is Nothing AndAlso Trim(.qtxtDataFile.Text) <> "" Then
                    strData.Append((.qtxtDataFile.Text.ToUpper.PadLeft(8, " "c) & ".HISTORY").PadRight(17, " "c))
                Else
                    strData.Append(Space(17))
                End If
            Else ' We are on a QDBI box
                ' The QDBI layout sends only the name, blank-padded to 8 characters.
                strData.Append(.qtxtDataFile.Text.PadRight(8, " "c))
            End If

        End With
        Return strData.ToString
    End Function

    ''' <summary>
    ''' Returns the title, mode, data file, dates, code pairs and work locations to the state Load
    ''' leaves them in.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qcmbMode.SelectedValue = "1"
        qtxtDataFile.Text = ""
        qdateArchive.ClearDate()
        qdateSkipDates.ClearDate()
        For ctr As Int32 = 1 To 9
            GroupBox1.Controls("qtxtExt" & ctr.ToString).Text = ""
            GroupBox1.Controls("qtxtMain" & ctr.ToString).Text = ""
        Next ctr
        UcMFWorkLocation1.ClearField()
    End Sub
End Class
