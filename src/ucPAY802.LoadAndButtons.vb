' Sets up the control when it loads by filling the sort and employee pickers, building a district
' list limited to the districts the user may see, building the table of pay amount selections, and
' putting icons on the picker buttons. Load calls the three fill routines in a fixed order and
' reads the district selection into intDistDef only afterward, so that value reflects the default
' picked by LoadDistrictDropdown. When the report tree key is "pay802ld", the district combo is
' then disabled. Each picker button opens a modeless frmMasterFileSelect keyed by the first six
' characters of that tree key, plus a mode string naming what is being picked.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports System.Text

Partial Public Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The fill routines run before anything reads the district combo, because LoadDistrictDropdown
    ''' clears and refills it and chooses the user's default entry.
    ''' </summary>
    Private Sub ucPAY802_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()

        LoadDistrictDropdown()
        LoadSelectionDatatable()

        ' With the "pay802ld" tree key the combo is locked, so the district stays on the default
        ' entry selected during the fill.
        If frmReport.selTree = "pay802ld" Then
            qcmbDistrict.Enabled = False
        End If

        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine1.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine2.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLine3.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        qbttnSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' Captured after the fill, so intDistDef holds the index of the user's default district
        ' rather than a state from before the list was rebuilt.
        intDistDef = qcmbDistrict.SelectedIndex
    End Sub

    ' *******************************************************
    ' Description: This procedure loads the sort box and the
    '              employee list with items that are already known.
    ' *******************************************************
    Private Sub LoadHardCodedDropDowns()
        ' The sort items carry the values "1" and "2", and index 0 makes Name the default sort.
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Name", "1")
        qcmbBxSort.AddItem("PC/Name", "2")
        qcmbBxSort.SelectedIndex = 0

        With cmbEmployeeList
            ' ValueMember and DisplayMember name columns of _dtEmployeeList. They are set before
            ' SelectedValue because SelectedValue is matched against the ValueMember column.
            .DataSource = EntryPoint._dtEmployeeList
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = ""
        End With
    End Sub

    ' *******************************************************
    ' Description: This procedure loads the District box 
    '              found on the HRX screen.
    ' *******************************************************
    Private Sub LoadDistrictDropdown()
        Dim wkName As String = Nothing
        Dim prevBuf As New StringBuilder
        Dim allDistFound As Boolean = False

        With qcmbDistrict
            .Items.Clear()
            ' Each dictionary value is cast to DISTRICT, so an entry of any other type would throw
            ' InvalidCastException.
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary
                Dim Number As String = CType(kvp.Value, DISTRICT).No
                ' The name is captured whether or not IsDistrictAllowed passes, so the fallbacks
                ' below can label the user's own district even when the filter hides it. If no
                ' district matches UserDiNo, the field keeps whatever it held before.
                If Number = TELTANORClass.UserDiNo Then
                    holdLDistrictName = CType(kvp.Value, DISTRICT).Name
                End If
                If IsDistrictAllowed(Number) Then
                    wkName = Number & " - " & CType(kvp.Value, DISTRICT).Name
                    ' The Contains check skips a repeated "number - name" string, so a duplicate
                    ' dictionary entry produces one item.
                    If Not .Items.Contains(wkName) Then
                        ' allDistFound records that a real "00" district was listed, so the
                        ' built-in all-districts entry is not added a second time.
                        If Number = "00" Then
                            allDistFound = True
                        End If
                        .Items.Add(wkName)
                    End If
                End If
            Next
            ' This check runs before the all-districts entry is appended, so it fires only when no
            ' district passed the filter.
            If .Items.Count = 0 Then
                'User always is able to see at least one district
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If
            If Not allDistFound Then
                wkName = ("00 - All Districts")
                .Items.Add(wkName)
            End If

            'Select the user's default district
            'in the dropdown box
            Dim defaultIndex As Integer = -1
            Dim i As Integer
            ' For example, user "05" with allowed districts "03" and "05" gives the items "03 -
            ' …", "05 - …", "00 - All Districts", and index 1 is selected. Including " - " in the
            ' prefix keeps user "1" from matching "10 - …".
            For i = 0 To .Items.Count - 1
                ' Every item begins with its district number and " - ". A user number of "00"
                ' selects the all-districts item.
                If CStr(.Items(i)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = i
                    defaultIndex = i
                    Exit Sub
                End If
            Next i
            ' This is reached only when no item starts with the user's number. For example, with
            ' only "03" allowed and user "05", the entry "05 - " plus the held name is appended at
            ' index 2 and selected.
            If defaultIndex < 0 Then
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                For i = 0 To .Items.Count - 1
                    If CStr(.Items(i)).StartsWith(TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = i
                        defaultIndex = i
                        Exit Sub
                    End If
                Next i
            End If

        End With
    End Sub

    ' *******************************************************
    ' Description: This procedure builds the table of
    '              selections that can be chosen.
    ' *******************************************************
    Private Function LoadSelectionDatatable() As String
        Dim newrow As DataRow

        'Selections for each year
        Dim Value As New Data.DataColumn("Value")
        Dim Desc As New Data.DataColumn("Desc")

        Dim PKs(1) As DataColumn
        PKs(0) = Value

        ' Reset drops rows, columns and constraints, so running this again on the same table does
        ' not fail when adding a second "Value" column.
        dtPAY800Selections.Reset()
        dtPAY800Selections.Columns.Clear()
        dtPAY800Selections.Columns.Add(Value)
        dtPAY800Selections.Columns.Add(Desc)
        ' Value is the primary key, so adding two rows with the same code would throw
        ' ConstraintException. Each of the codes below is distinct.
        dtPAY800Selections.PrimaryKey = PKs

        '*** Gross
        newrow = dtPAY800Selections.NewRow
        ' Rows keep insertion order, so the 24 two-letter codes appear in the order they are
        ' listed here, each paired with its display text.
        newrow("Value") = "GR"
        newrow("Desc") = "Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Taxable Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "TG"
        newrow("Desc") = "Taxable Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Imputed Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "IG"
        newrow("Desc") = "Imputed Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Non-Taxable Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "NG"
        newrow("Desc") = "Non-Taxable Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Fica Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "FG"
        newrow("Desc") = "Fica Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Medi Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "MG"
        newrow("Desc") = "Medi Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** SDI Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "SG"
        newrow("Desc") = "SDI Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** CAR Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "CG"
        newrow("Desc") = "CAR Gross"
        dtPAY800Selections.Rows.Add(newrow)
        '*** TSA
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "TS"
        newrow("Desc") = "TSA"
        dtPAY800Selections.Rows.Add(newrow)
        '*** FIT
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "FT"
        newrow("Desc") = "FIT"
        dtPAY800Selections.Rows.Add(newrow)
        '*** SIT
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "ST"
        newrow("Desc") = "SIT"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Fica
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "FI"
        newrow("Desc") = "Fica"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Medicare
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "ME"
        newrow("Desc") = "Medicare"
        dtPAY800Selections.Rows.Add(newrow)
        '*** SDI
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "SD"
        newrow("Desc") = "SDI"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Survivor's Benefit
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "SB"
        newrow("Desc") = "Survivor's Benefit"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Ret em ts
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "RS"
        newrow("Desc") = "Ret ts"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Ret em paid
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "RP"
        newrow("Desc") = "Ret Pd"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Ret em res
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "RM"
        newrow("Desc") = "Ret Er"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Fica em
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "FM"
        newrow("Desc") = "Fica Er"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Medi em
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "MM"
        newrow("Desc") = "Medi Er"
        dtPAY800Selections.Rows.Add(newrow)
        '*** EIC
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "EI"
        newrow("Desc") = "EIC"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Deductions
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "PD"
        newrow("Desc") = "Deds"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Net Pay
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "NP"
        newrow("Desc") = "Net Pay"
        dtPAY800Selections.Rows.Add(newrow)
        '*** Comprehensive Taxable Gross
        newrow = dtPAY800Selections.NewRow
        newrow("Value") = "CT"
        newrow("Desc") = "Cmp TXG"
        dtPAY800Selections.Rows.Add(newrow)
        ' The result is always an empty string, and Load discards it.
        Return ""
    End Function

    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        ' The first six characters of selTree form the picker key, so "pay802ld" becomes "pay802".
        ' A selTree shorter than six characters makes Substring throw ArgumentOutOfRangeException.
        Dim chartOfAccounts As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        chartOfAccounts._frmReport = frmReport
        ' Show is modeless, so the handler returns at once and repeated clicks open separate
        ' pickers.
        chartOfAccounts.Show()
    End Sub

    Private Sub qbttnPayLine1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine1.Click
        ' This follows the pay code button's pattern, and only the mode string differs.
        Dim chartOfAccounts As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 1", "")
        chartOfAccounts._frmReport = frmReport
        chartOfAccounts.Show()
    End Sub

    Private Sub qbttnPayLine2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine2.Click
        Dim chartOfAccounts As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 2", "")
        chartOfAccounts._frmReport = frmReport
        chartOfAccounts.Show()
    End Sub

    Private Sub qbttnPayLine3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLine3.Click
        Dim chartOfAccounts As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay line 3", "")
        chartOfAccounts._frmReport = frmReport
        chartOfAccounts.Show()
    End Sub

    Private Sub qbttnSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSelections.Click
        ' This is the same picker in "selections" mode, again given the report form reference.
        Dim chartOfAccounts As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "selections", "")
        chartOfAccounts._frmReport = frmReport
        chartOfAccounts.Show()
    End Sub

End Class
