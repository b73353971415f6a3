' Sets up a payroll report panel and opens pick lists from its buttons. On load it fills the sort
' combo with two fixed choices and builds the district combo from the district dictionary, keeping
' only allowed districts and selecting the user's own district. It then rebuilds a keyed
' two-column table of selection codes. Each of the five buttons opens a modeless
' frmMasterFileSelect for the report named by the first six characters of frmReport.selTree, each
' with its own category string. The load order matters, because intDistDef can only record the
' chosen district after the district combo has been filled.
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase
Partial Public Class ucPAY800
    Inherits System.Windows.Forms.UserControl

    Private Sub ucPAY800_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        LoadSelectionDatatable()

        ' Only the exact tree key "pay800ld" locks the district, so the district that
        ' LoadDistrictDropdown picked stays in force for that report.
        If frmReport.selTree = "pay800ld" Then
            qcmbDistrict.Enabled = False
        End If

        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine1.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine2.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine3.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        ' intDistDef records the district chosen at load. LoadDistrictDropdown always leaves some
        ' item selected, because it appends the user's district when no listed item matches it.
        intDistDef = qcmbDistrict.SelectedIndex

    End Sub
    Private Sub LoadHardCodedDropDowns()
        ' Clearing first keeps a reload from duplicating the choices. Index 0 makes "Name" (value
        ' "1") the default sort.
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Name", "1")
        qcmbBxSort.AddItem("PC/Name", "2")
        qcmbBxSort.SelectedIndex = 0
    End Sub
    Private Sub LoadDistrictDropdown()
        Dim strDistInfo As System.Text.StringBuilder = New System.Text.StringBuilder
        ' Set when a real district numbered "00" is listed, which stops the synthetic "00 - All
        ' Districts" entry from being added later.
        Dim blnOlderNodistricth As Boolean = False
        With qcmbDistrict
            .Items.Clear()
            For Each objItem In EntryPoint._DistrictDictionary
                Dim strDistNo As String = CType(objItem.Value, DISTRICT).No
                ' holdLDistrictName is taken from the user's district whether or not it is
                ' allowed, since it feeds the fallback entries below. If the user's district is
                ' not in the dictionary, the field keeps its earlier value.
                If strDistNo = TELTANORClass.UserDiNo Then holdLDistrictName = CType(objItem.Value, DISTRICT).Name
                If IsDistrictAllowed(strDistNo) Then
                    strDistInfo.Clear()
                    strDistInfo.Append(strDistNo & " - " & CType(objItem.Value, DISTRICT).Name)
                    ' The text check skips entries whose number and name repeat exactly.
                    If Not .Items.Contains(strDistInfo.ToString) Then
                        If strDistNo = "00" Then
                            blnOlderNodistricth = True
                        End If
                        .Items.Add(strDistInfo.ToString)
                    End If
                End If
            Next
            ' When no district passes IsDistrictAllowed, the user's own district is added so the
            ' list is never empty. For example, UserDiNo "05" with name "North" gives "05 -
            ' North".
            If .Items.Count = 0 Then
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If
            ' For example, allowed districts "03 - East" and "05 - North" with no "00" give a list
            ' of "03 - East", "05 - North", "00 - All Districts".
            If blnOlderNodistricth = False Then
                strDistInfo.Clear()
                strDistInfo.Append("00 - All Districts")
                .Items.Add(strDistInfo.ToString)
            End If
            Dim intSelect As Integer = -1
            For intIndex As Integer = 0 To .Items.Count - 1
                ' Items are matched on the district number before " - ". For example, "05 - North"
                ' matches UserDiNo "05".
                If CStr(.Items(intIndex)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = intIndex
                    intSelect = intIndex
                    ' Exit Sub leaves the whole method on the first match, so an earlier item with
                    ' the same number prefix wins.
                    Exit Sub
                End If
            Next
            ' This is reached only when no item matched. The user's district is appended at the
            ' end, and the second search can only stop on that new item.
            If intSelect < 0 Then
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                For intIndex As Integer = 0 To .Items.Count - 1
                    If CStr(.Items(intIndex)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = intIndex
                        intSelect = intIndex
                        Exit Sub
                    End If
                Next
            End If
        End With
    End Sub
    ''' <summary>
    ''' The return value is always the empty string.
    ''' </summary>
    Private Function LoadSelectionDatatable() As String
        Dim drRowSelect As DataRow
        Dim dc1Select As New DataColumn("Value")
        Dim dc2Select As New DataColumn("Desc")
        Dim pkSelections(1) As DataColumn

        ' The "Value" column goes in the key array, so every code added below is a distinct
        ' two-letter string.
        pkSelections(0) = dc1Select

        ' The columns are rebuilt here so the table has exactly the "Value" and "Desc" columns
        ' before any rows are added.
        ' A second PAY800 panel in the session finds the shared table already keyed and filled.
        dtPAY800Selections.Reset()
        ' Reset is followed by an explicit column clear, and the fresh columns are added in the
        ' order Value, Desc.
        dtPAY800Selections.Columns.Clear()
        dtPAY800Selections.Columns.Add(dc1Select)
        dtPAY800Selections.Columns.Add(dc2Select)
        ' Setting the key before adding rows means a repeated code would be rejected as soon as it
        ' is added.
        dtPAY800Selections.PrimaryKey = pkSelections

        ' Rows are added in a fixed order, each one pairing a two-letter code with its label.
        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "GR"
        drRowSelect.Item("Desc") = "Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "TG"
        drRowSelect.Item("Desc") = "Taxable Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "IG"
        drRowSelect.Item("Desc") = "Imputed Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "NG"
        drRowSelect.Item("Desc") = "Non-Taxable Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "FG"
        drRowSelect.Item("Desc") = "Fica Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "MG"
        drRowSelect.Item("Desc") = "Medi Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "SG"
        drRowSelect.Item("Desc") = "SDI Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "CG"
        drRowSelect.Item("Desc") = "CAR Gross"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "TS"
        drRowSelect.Item("Desc") = "TSA"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "FT"
        drRowSelect.Item("Desc") = "FIT"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "ST"
        drRowSelect.Item("Desc") = "SIT"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "FI"
        drRowSelect.Item("Desc") = "Fica"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "ME"
        drRowSelect.Item("Desc") = "Medicare"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "SD"
        drRowSelect.Item("Desc") = "SDI"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "SB"
        drRowSelect.Item("Desc") = "Survivor's Benefit"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "RS"
        drRowSelect.Item("Desc") = "Ret ts"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "RP"
        drRowSelect.Item("Desc") = "Ret Pd"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "RM"
        drRowSelect.Item("Desc") = "Ret Er"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "FM"
        drRowSelect.Item("Desc") = "Fica Er"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "MM"
        drRowSelect.Item("Desc") = "Medi Er"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "EI"
        drRowSelect.Item("Desc") = "EIC"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "PD"
        drRowSelect.Item("Desc") = "Deds"
        dtPAY800Selections.Rows.Add(drRowSelect)

        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "NP"
        drRowSelect.Item("Desc") = "Net Pay"
        dtPAY800Selections.Rows.Add(drRowSelect)

        ' The last row added is "CT", so the table ends with 23 rows.
        drRowSelect = dtPAY800Selections.NewRow
        drRowSelect.Item("Value") = "CT"
        drRowSelect.Item("Desc") = "Cmp TXG"
        dtPAY800Selections.Rows.Add(drRowSelect)

        Return ""

    End Function
    ''' <summary>
    ''' Substring(0, 6) needs selTree to be at least six characters long; "pay800ld" becomes
    ''' "pay800". Show is modeless, so the handler returns at once, and the picker gets frmReport to
    ''' work with.
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Dim frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        frmMasterFileSelect._frmReport = frmReport
        frmMasterFileSelect.Show()
    End Sub

    Private Sub qbttnPayLine1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine1.Click

        Dim frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 1", "")
        frmMasterFileSelect._frmReport = frmReport
        frmMasterFileSelect.Show()

    End Sub

    Private Sub qbttnPayLine2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine2.Click

        Dim frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 2", "")
        frmMasterFileSelect._frmReport = frmReport
        frmMasterFileSelect.Show()

    End Sub

    Private Sub qbttnPayLine3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine3.Click

        Dim frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 3", "")
        frmMasterFileSelect._frmReport = frmReport
        frmMasterFileSelect.Show()

    End Sub

    Private Sub qbttnSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSelections.Click

        ' The "selections" category matches the purpose of dtPAY800Selections, though this call
        ' passes no table.
        Dim frmMasterFileSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "selections", "")
        frmMasterFileSelect._frmReport = frmReport
        frmMasterFileSelect.Show()

    End Sub

End Class
