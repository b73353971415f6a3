' A user control gathers report options over two tabs and turns them into one fixed-width request
' string. Load fills the combo boxes from small built-in tables and fills the report grid from
' EntryPoint data. ClearField resets only the tab that is showing. Send builds a header (manifest,
' padded dino/year/site, 37 spaces, JCL name) and appends GetData, which reads the
' frmReport.PYCSUB instance. GetData writes one Y/N flag per report in the full list, then title,
' cycle, date and the second tab's options.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPYCSUB
    Private dtSelectOption As New DataTable("Select")
    Private dtSummary As New DataTable("Summary")
    Private dcCheckBox As New DataGridViewCheckBoxColumn

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qtbCntrlPaySub1.TabPages(0).BackColor = Color.Transparent
        qtbCntrlPaySub1.TabPages(1).BackColor = Color.Transparent

        TabPage1.Select()
        qtbCntrlPaySub1.TabPages(0).Focus()

        ' Selecting index 1 and then 0 makes the second tab become selected once during load and
        ' leaves the first tab showing.
        qtbCntrlPaySub1.SelectedIndex = 1
        qtbCntrlPaySub1.SelectedIndex = 0

        qdtpProcessingDate.ClearDate()

        LoadHardCodedDropDowns()
    End Sub
    ''' <summary>
    ''' Columns and rows are cleared first, so a repeat call rebuilds each table instead of adding
    ''' duplicate columns or rows.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        Dim oRow As DataRow

        With dtSelectOption
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.[GetType]("System.String"))
            .Columns.Add("Description", Type.[GetType]("System.String"))
            oRow = .NewRow
            oRow("Key") = "N"
            oRow("Description") = "None"
            .Rows.Add(oRow)
            oRow = .NewRow
            oRow("Key") = "C"
            oRow("Description") = "Class"
            .Rows.Add(oRow)
            oRow = .NewRow
            oRow("Key") = "D"
            oRow("Description") = "Deduction"
            .Rows.Add(oRow)

        End With
        ' Starting at "N" means GetData's 625-select character is "N" until the user picks another
        ' option.
        With qcmb625Select
            .DataSource = dtSelectOption
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "N"
        End With
        With dtSummary
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.[GetType]("System.String"))
            .Columns.Add("Description", Type.[GetType]("System.String"))
            oRow = .NewRow
            oRow("Key") = "N"
            oRow("Description") = "None"
            .Rows.Add(oRow)
            oRow = .NewRow
            oRow("Key") = "V"
            oRow("Description") = "Vendor"
            .Rows.Add(oRow)
            oRow = .NewRow
            oRow("Key") = "D"
            oRow("Description") = "District"
            .Rows.Add(oRow)

        End With
        With qcmbSummary
            .DataSource = dtSummary
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "N"
        End With
        ' Both value and display use the Value column, and the initial selection is a single
        ' space.
        With qcmbRepCycle
            .DataSource = EntryPoint._ReportCycleDataTable
            .ValueMember = "Value"
            .DisplayMember = "Value"
            .SelectedValue = " "
        End With

        ' GetData reads cells by index, with 0 for the checkbox and 2 for the hidden report key,
        ' so columns must keep this order.
        With qgrdReports
            .Columns.Clear()
            .AutoGenerateColumns = False
            .Columns.Add(dcCheckBox)
            .Columns(0).Name = "Select"
            .Columns("Select").HeaderText = "Select"
            .Columns("Select").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Select").DataPropertyName = "Select"
            .Columns("Select").Width = 50
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(1).Name = "Reports"
            .Columns(1).HeaderText = "Reports"
            .Columns("Reports").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Reports").DataPropertyName = "Description"
            .Columns("Reports").ReadOnly = True
            .Columns("Reports").Width = 400
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(2).Name = "Available"
            .Columns(2).Visible = False
            .Columns("Available").DataPropertyName = "Reports"

            ' The grid shows only allowed reports, and GetData writes "N" for any report in the
            ' full list that is not among these rows.
            .DataSource = EntryPoint._PYCSUBReportListAllowed
        End With
    End Sub
    ''' <summary>
    ''' Index 0 clears the title and the cycle and unticks every grid row, index 1 resets the
    ''' summary options and both child controls, and any other index does nothing.
    ''' </summary>
    Friend Sub ClearField()
        Select Case qtbCntrlPaySub1.SelectedIndex
            Case 0
                qtxtBxRepTitle.Text = ""
                qcmbRepCycle.SelectedValue = ""
                For c As Integer = 0 To qgrdReports.RowCount - 1
                    qgrdReports.Item(0, c).Value = False
                Next c
            Case 1
                qchkSummaryOnly.Checked = False
                qcmb625Select.SelectedValue = "N"
                qcmbSummary.SelectedValue = "N"
                UcMFVDClass1.ClearField()
                UcMFVolDed1.ClearField()
        End Select
    End Sub
    Public Sub New()
        ' This call is required by Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Typed text is upper-cased and matched against the items, and with no match the first item is
    ''' chosen if the list is not empty.
    ''' </summary>
    Private Sub qcmbCombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmb625Select.LostFocus, qcmbSummary.LostFocus, qcmbRepCycle.LostFocus
        Dim oCombo As TELTANORSystem.GUI.Controls.TELTANORComboBox = DirectCast(sender, TELTANORSystem.GUI.Controls.TELTANORComboBox)
        oCombo.SelectedItem = oCombo.Text.ToUpper

        If oCombo.SelectedItem Is Nothing AndAlso oCombo.Items.Count > 0 Then
            oCombo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' qcmbRepCycle is also wired to qcmbCombo_LostFocus, so both handlers run for it, and this one
    ''' sets an empty value when nothing matches.
    ''' </summary>
    Private Sub qcmbRepCycle_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbRepCycle.LostFocus
        qcmbRepCycle.SelectedItem = qcmbRepCycle.Text.ToUpper
        If qcmbRepCycle.SelectedItem Is Nothing Then
            qcmbRepCycle.SelectedValue = ""
        End If
    End Sub
    ''' <summary>
    ''' The result comes back through msgSend, for example UserDiNo "7" and UserYear "24" give "007"
    ''' and "0024" after "00".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim Sel As Integer
        Dim manifest As String = "00"
        Dim dino As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim JCLName As String = frmReport.selTree & "st.!pjsch.!pact         "
        Dim Param As String = ""
        ' Each pass adds one space, so Param is 37 spaces long.
        For Sel = 1 To 37
            Param = Param & " "
        Next Sel

        ' Send is Shared but may call the private GetData on the form's instance because both
        ' belong to this class.
        Dim ReportSelection As String = frmReport.PYCSUB.GetData
        msgSend = manifest & dino & year & site & Param & JCLName & ReportSelection
    End Sub

    ''' <summary>
    ''' The layout is 50 flags, 30 title, 12 cycle, 8 date, 22 spaces, a summary-only flag, a
    ''' 625-select key, ten 2-character class values, ten 4-character deduction values and a summary
    ''' key.
    ''' </summary>
    Private Function GetData() As String
        Dim Count As Integer
        Dim Selected As String = ""
        Dim oDataString As New System.Text.StringBuilder(4000)
        With frmReport.PYCSUB
            ' EndEdit commits a pending checkbox edit, so the last click is seen in the cell's
            ' Value.
            .qgrdReports.EndEdit()
            Dim Found As Boolean
            ' There is one character per full-list row, in list order; with three reports where
            ' only the first and third are shown and only the third is ticked, the result is
            ' "NNY".
            For Each dr As DataRow In EntryPoint._PYCSUBReportList.Rows
                Found = False
                For Count = 0 To .qgrdReports.RowCount - 1
                    If .qgrdReports.Item(2, Count).Value.ToString = dr("Reports").ToString Then
                        Found = True
                        If CBool(.qgrdReports.Item(0, Count).Value) Then
                            Selected = Selected & "Y"
                        Else
                            Selected = Selected & "N"
                        End If
                        Exit For
                    End If
                Next
                If Not Found Then Selected = Selected & "N"
            Next
            oDataString.Append(CoreRoutines.GetFixedLengthString(Selected, 50, " "c, True))
            oDataString.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True))
            oDataString.Append(CoreRoutines.GetFixedLengthString(.qcmbRepCycle.SelectedValue.ToString, 12, " "c, True))
            ' A DateOnScreen of 1/1/1900 counts as no date and is written as eight spaces.
            If .qdtpProcessingDate.DateOnScreen <> #1/1/1900# Then
                oDataString.Append(getMMDDCCYYStringFromDate(.qdtpProcessingDate.DateOnScreen))
            Else
                oDataString.Append(Space(8))
            End If
            oDataString.Append(Space(22))
            ' This reads qchkSummaryOnly without the With prefix, so it comes from the instance
            ' GetData runs on, which is frmReport.PYCSUB when called from Send.
            If qchkSummaryOnly.Checked = True Then
                oDataString.Append("Y")
            Else
                oDataString.Append("N")
            End If
            oDataString.Append(.qcmb625Select.SelectedValue.ToString)
            ' GetValues replaces the array, and only its first ten entries are read, giving 20
            ' characters for classes and 40 for deductions.
            Dim arrValue(10) As String
            arrValue = .UcMFVDClass1.GetValues(True)
            For iRow As Integer = 0 To 9
                oDataString.Append(CoreRoutines.GetFixedLengthString(arrValue(iRow).ToString, 2, " "c, True))
            Next
            arrValue = .UcMFVolDed1.GetValues(True)
            For iRow As Integer = 0 To 9
                oDataString.Append(CoreRoutines.GetFixedLengthString(arrValue(iRow).ToString, 4, " "c, True))
            Next
            oDataString.Append(.qcmbSummary.SelectedValue.ToString)
        End With
        Return oDataString.ToString
    End Function


End Class
