''' <summary>
''' Builds the request message for the prd100, prd110 or prd120 report: on load it hides the filter
''' controls a report doesn't use and fills the sort list, and Send joins a fixed header to the
''' field data from GetData. GetData reads the controls of the form's PRD100 instance, not Me. Load,
''' the sort list and GetData all branch on frmReport.selTree, so that value must not change between
''' loading and sending.
''' </summary>
Public Class ucPRD100
    ''' <summary>
    ''' Rebuilt by each LoadHardCodedDropDowns call and bound to qcmbSort as its data source.
    ''' </summary>
    Private dtSort As New DataTable("Sort")
    Private Sub ucPaysub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        ' prd100 hides the program and rule set controls, prd110 hides only the rule set, and any
        ' other value hides nothing; GetData appends program values only for prd110 or prd120 and
        ' rule set values only for prd120.
        Select Case frmReport.selTree
            Case "prd100"
                UcMFProgram1.Visible = False
                UcMFProgram1.Enabled = False
                UcMFRuleSet1.Visible = False
                UcMFRuleSet1.Enabled = False
            Case "prd110"
                UcMFRuleSet1.Visible = False
                UcMFRuleSet1.Enabled = False
        End Select
    End Sub
    Private Sub LoadHardCodedDropDowns()
        With dtSort
            ' Clearing columns as well as rows lets a second load rebuild the table without adding
            ' the same columns twice.
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim drNewRow As DataRow

            drNewRow = dtSort.NewRow
            drNewRow.Item("Key") = "1"
            drNewRow.Item("Description") = "System ID"
            .Rows.Add(drNewRow)
            drNewRow = dtSort.NewRow
            drNewRow.Item("Key") = "2"
            ' The key 2 row is added after this Select in every case; prd120 first adds its
            ' "Program name" row inside and then reuses drNewRow for key 3, giving the rows 1
            ' System ID, 2 Program name, 3 Rule Set. An unmatched selTree gets a key 2 row with no
            ' description.
            Select Case frmReport.selTree
                Case "prd100"
                    drNewRow.Item("Description") = "Description"
                Case "prd110"
                    drNewRow.Item("Description") = "Program name"
                Case "prd120"
                    drNewRow.Item("Description") = "Program name"
                    .Rows.Add(drNewRow)
                    drNewRow = dtSort.NewRow
                    drNewRow.Item("Key") = "3"
                    drNewRow.Item("Description") = "Rule Set"
            End Select
            .Rows.Add(drNewRow)
        End With

        With qcmbSort
            .DataSource = dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Key 1 is the default here and in ClearField.
            .SelectedValue = "1"
        End With
    End Sub
    Friend Sub ClearField()
        qcmbSort.SelectedValue = "1"
        qtxtBxRpTitle.Clear()
        UcMFSystemID1.ClearField()
        UcMFProgram1.ClearField()
        UcMFRuleSet1.ClearField()
    End Sub

    Private Sub qcmbCombo_LostFocus(sender As Object, e As EventArgs) Handles qcmbSort.LostFocus
        Dim qcmb As TELTANORSystem.GUI.Controls.TELTANORComboBox
        qcmb = CType(sender, TELTANORSystem.GUI.Controls.TELTANORComboBox)
        ' Tries to select the item matching the upper-cased typed text; when none is selected
        ' afterwards, the first entry (key 1) is taken, so a sort key stays set.
        qcmb.SelectedItem = qcmb.Text.ToUpper
        If qcmb.SelectedItem Is Nothing Then qcmb.SelectedIndex = 0
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        Dim SERVICE_PROGRAM_MAIN_MENU_SYSTEM As String = "00"
        ' PadLeft widens short values, so a division of "7" gives "007", but it keeps longer
        ' values whole, which lengthens the header.
        Dim SERVICE_PROGRAM_DIVISION_NUMBER As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim SERVICE_PROGRAM_YEAR_NUMBER As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim SERVICE_PROGRAM_SITE_NUMBER As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim SERVICE_PROGRAM_MID As String

        ' The MID is selTree followed by one of two fixed tags with trailing blanks, chosen by the
        ' server data type.
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            SERVICE_PROGRAM_MID = frmReport.selTree & "st.!pjsch.!pact         "
        Else
            SERVICE_PROGRAM_MID = frmReport.selTree & "st.!pjmen.!pact         "
        End If
        Dim SERVICE_PROGRAM_TERMNUMBER As String = ""
        Dim i As Integer
        ' Fills the terminal number field with 37 blanks.
        For i = 1 To 37
            SERVICE_PROGRAM_TERMNUMBER = SERVICE_PROGRAM_TERMNUMBER & " "
        Next
        Dim SERVICE_PROGRAM_DATA As String = My.Forms.frmReport.PRD100.GetData
        msgSend = SERVICE_PROGRAM_MAIN_MENU_SYSTEM &
                    SERVICE_PROGRAM_DIVISION_NUMBER &
                    SERVICE_PROGRAM_YEAR_NUMBER &
                    SERVICE_PROGRAM_SITE_NUMBER &
                    SERVICE_PROGRAM_TERMNUMBER &
                    SERVICE_PROGRAM_MID &
                    SERVICE_PROGRAM_DATA

    End Sub
    Private Function GetData() As String
        Dim intLoop As Integer
        Dim sbData As New System.Text.StringBuilder(4000)

        With My.Forms.frmReport.PRD100
            ' The title is given width 30 and the sort key width 1, then each entry gets width 2
            ' for system IDs, 8 for programs and 6 for rule sets; prd120 with 2 IDs, 1 program and
            ' 1 rule set gives 30+1+4+8+6 = 49 characters.
            sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbSort.SelectedValue.ToString, 1, " "c, True))

            Dim strValue(10) As String
            strValue = .UcMFSystemID1.GetValues(True)
            ' Count must not exceed the length of the array GetValues returns.
            For intLoop = 0 To .UcMFSystemID1.Count - 1
                sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strValue(intLoop).ToString, 2, " "c, True))
            Next
            If frmReport.selTree = "prd110" Or frmReport.selTree = "prd120" Then
                strValue = .UcMFProgram1.GetValues(True)
                For intLoop = 0 To .UcMFProgram1.Count - 1
                    sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strValue(intLoop).ToString, 8, " "c, True))
                Next
            End If
            If frmReport.selTree = "prd120" Then
                strValue = .UcMFRuleSet1.GetValues(True)
                For intLoop = 0 To .UcMFRuleSet1.Count - 1
                    sbData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strValue(intLoop).ToString, 6, " "c, True))
                Next
            End If
        End With

        Return sbData.ToString
    End Function
End Class
