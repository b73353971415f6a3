' Collects the parameters for a report run and turns them into one fixed-width request string:
' four dates, an include-terminated flag, a leave-group include mode with up to twenty leave-group
' codes, a report-or-update choice, a sort option and a title. On load, three lookup tables are
' built and bound to the combo boxes, and the dates are cleared. Send puts together an
' 80-character header and appends the string from GetData, in that order. GetData reads every
' control through the shared frmReport.ABT930 instance, not through Me. The combos must be bound
' and have a selection before Send runs, because SelectedValue.ToString is called on each of them.
' ClearField puts the inputs back to their starting state.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures

Public Class ucABT930

    ''' <summary>
    ''' One DataSet owns the three lookup tables. Each table field below is created by adding a
    ''' named table to it when the control is constructed.
    ''' </summary>
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtReportType As DataTable = _dsDropDownLists.Tables.Add("Type")
    Private _dtSortOption As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private _dtIncludeLG As DataTable = _dsDropDownLists.Tables.Add("LG")

#Region "UserControl Events"

    ''' <summary>
    ''' Despite its name, this handler runs on this control's own Load event. It binds the combos
    ''' before any request can be built and starts all four date pickers with no date.
    ''' </summary>
    Private Sub ucABT600_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadHardCodedDropDowns()
        qbttnLvGp.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qdateStart.ClearDate()
        qdateEnd.ClearDate()
        qdateControl.ClearDate()
        qdateBonus.ClearDate()

    End Sub

#End Region

#Region "Form Initialization Methods"

    ''' <summary>
    ''' Each table gets Key and Description string columns, and each combo uses Key as its
    ''' ValueMember, so SelectedValue gives the one-letter key that GetData writes. DataTable.Clear
    ''' removes rows but not columns, so running this a second time on the same instance would fail
    ''' when it adds a "Key" column that already exists.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With _dtReportType
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dRow As DataRow = .NewRow()
            dRow("Key") = "R"
            dRow("Description") = "Report only"
            .Rows.Add(dRow)

            dRow = .NewRow()
            dRow("Key") = "U"
            dRow("Description") = "Update and report"
            .Rows.Add(dRow)
        End With

        ' Binding happens after the rows are added, so the list is complete when SelectedIndex is
        ' set.
        With qcmbBxReport
            .Clear()
            .DataSource = _dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Any error while selecting the first item is swallowed, which can leave the combo
            ' with no selection. GetData then fails when it calls SelectedValue.ToString.
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        'Sort Option
        With _dtSortOption
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dRow As DataRow = .NewRow()
            dRow("Key") = "L"
            dRow("Description") = "Leave Group"
            .Rows.Add(dRow)

            dRow = .NewRow()
            dRow("Key") = "A"
            dRow("Description") = "Alpha"
            .Rows.Add(dRow)
        End With

        ' Sort keys: "L" for leave group and "A" for alpha. The key goes into the request as a
        ' single character.
        With qcmbSortOption
            .Clear()
            .DataSource = _dtSortOption
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        'Add items to LG include
        With _dtIncludeLG
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            Dim dRow As DataRow = .NewRow()
            dRow("Key") = "A"
            dRow("Description") = "All"
            .Rows.Add(dRow)

            dRow = .NewRow()
            dRow("Key") = "I"
            dRow("Description") = "Include"
            .Rows.Add(dRow)

            dRow = .NewRow()
            dRow("Key") = "E"
            dRow("Description") = "Exclude"
            .Rows.Add(dRow)
        End With

        ' Include-mode keys: "A" for all, "I" for include and "E" for exclude. The first item,
        ' "All", is the default here and after ClearField.
        With qcmbLGInclude
            .Clear()
            .DataSource = _dtIncludeLG
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub

#End Region

#Region "Form Verification and Data Retrieval"
    ''' <summary>
    ''' Opens the master-file selector for "leave group" using the first six characters of
    ''' frmReport.selTree, which must be at least six characters long or Substring throws. The
    ''' selector is given the report form and shown modeless, so this method returns straight away.
    ''' </summary>
    Private Sub qbttnLvGp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLvGp.Click

        Dim msf As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "leave group", "")
        msf._frmReport = frmReport
        msf.Show()
    End Sub

    ''' <summary>
    ''' Send is Shared and has no instance of its own, so it writes through the ByRef argument.
    ''' Header widths are 2 + 3 + 4 + 4 + 37 + 30 = 80 characters before the data block. PadLeft
    ''' only pads and never truncates: a site of "12" becomes "0012", but a value longer than its
    ''' width shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        'Control Bytes
        Dim ctlBytes As String = "00"
        Dim ditoNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim fiscalYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim siteNo As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' This literal is 30 characters including its trailing spaces. Changing its length moves
        ' the data block.
        Dim postingPgmName As String = "abt930st.!pjsch.!pact         "
        Dim req4 As String = ""
        Dim i As Integer
        ' Adds 37 spaces, one per pass, as a blank filler field.
        For i = 1 To 37
            req4 = req4 & " "
        Next
        ' GetData is Private, but a Shared member of the same class can call it on the
        ' frmReport.ABT930 instance.
        Dim reqData As String = frmReport.ABT930.GetData

        msgSend = ctlBytes & ditoNo & fiscalYear & siteNo & req4 & postingPgmName & reqData

    End Sub

    ''' <summary>
    ''' The widths requested add up to 114 characters: four date slots of 8 + 2 each (40), one flag
    ''' and one include key (2), twenty leave groups of 2 (40), then the report key, the sort key
    ''' and a 30-character title (32). The 4000 passed to the StringBuilder is only its starting
    ''' capacity.
    ''' </summary>
    Private Function GetData() As String

        Dim sb = New StringBuilder(4000)

        ' Every control read below belongs to frmReport.ABT930, so calling this on another
        ' instance still reads that shared instance.
        With frmReport.ABT930
            'Start Date 
            sb.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateStart.DateOnScreen), 8, " "c, True))
            ' The two spaces after each date make each date slot ten characters wide.
            sb.Append(Space(2))

            'End Date
            sb.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateEnd.DateOnScreen), 8, " "c, True))
            sb.Append(Space(2))

            'Control Date
            sb.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateControl.DateOnScreen), 8, " "c, True))
            sb.Append(Space(2))

            'Bonus Date
            sb.Append(CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateBonus.DateOnScreen), 8, " "c, True))
            sb.Append(Space(2))

            'Include Term
            sb.Append(IIf(.qchkIncludeTerm.Checked = True, "Y", "N"))

            'LG Include
            sb.Append(CoreRoutines.GetFixedLengthString(.qcmbLGInclude.SelectedValue.ToString, 1, " "c, True))

            'Leave Groups
            If IsNumeric(.qtxtLeaveGrp1.Text.Trim()) = True Then
                ' Text that IsNumeric accepts is trimmed and padded with "0" to two characters,
                ' with False as the last argument. Anything else, including an empty box, is
                ' upper-cased without trimming and padded with spaces, with True. For example, "7"
                ' takes this branch, while "ab" becomes "AB" in the other one.
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp1.Text.ToString.Trim, 2, "0"c, False))
            Else
                ' This branch does not trim, so leading spaces stay in the text passed for the
                ' two-character field.
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp1.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' Boxes 2 through 20 follow the same rule in this fixed order. The position of each
            ' box in the string is what identifies it.
            If IsNumeric(.qtxtLeaveGrp2.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp2.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp2.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp3.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp3.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp3.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp4.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp4.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp4.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp5.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp5.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp5.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp6.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp6.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp6.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp7.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp7.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp7.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp8.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp8.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp8.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp9.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp9.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp9.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp10.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp10.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp10.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp11.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp11.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp11.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp12.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp12.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp12.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp13.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp13.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp13.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp14.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp14.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp14.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp15.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp15.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp15.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp16.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp16.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp16.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp17.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp17.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp17.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp18.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp18.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp18.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp19.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp19.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp19.Text.ToString.ToUpper, 2, " "c, True))
            End If

            If IsNumeric(.qtxtLeaveGrp20.Text.Trim()) = True Then
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp20.Text.ToString.Trim, 2, "0"c, False))
            Else
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp20.Text.ToString.ToUpper, 2, " "c, True))
            End If

            'Report
            sb.Append(CoreRoutines.GetFixedLengthString(.qcmbBxReport.SelectedValue.ToString, 1, " "c, True))

            'Sort Option
            sb.Append(CoreRoutines.GetFixedLengthString(.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))

            'Report Title
            sb.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text.ToString, 30, " "c, True))

        End With
        ' The report key, the sort key and the title written just above are the last fields.
        ' Anything added after them would land past the 114-character block described earlier.
        Return sb.ToString

    End Function

    ''' <summary>
    ''' Resets inputs to the same defaults that load sets up: no dates, blank title, the first item
    ''' of each combo, and an unchecked term box. After this, GetData writes "N" for the flag and
    ''' the space-padded form for every leave group.
    ''' </summary>
    Public Sub ClearField()
        'Clear data field
        qdateStart.ClearDate()
        qdateEnd.ClearDate()
        qdateControl.ClearDate()
        qdateBonus.ClearDate()
        qtxtBxRpTitle.Clear()
        ' Unlike the load routine, these index assignments are not wrapped in Try, so they need
        ' the combos to be bound already.
        qcmbBxReport.SelectedIndex = 0
        qcmbLGInclude.SelectedIndex = 0
        qcmbSortOption.SelectedIndex = 0
        qchkIncludeTerm.Checked = False
        ' Empty leave-group boxes fail IsNumeric, so GetData sends them through the upper-case,
        ' space-padded branch.
        qtxtLeaveGrp1.Clear()
        qtxtLeaveGrp2.Clear()
        qtxtLeaveGrp3.Clear()
        qtxtLeaveGrp4.Clear()
        qtxtLeaveGrp5.Clear()
        qtxtLeaveGrp6.Clear()
        qtxtLeaveGrp7.Clear()
        qtxtLeaveGrp8.Clear()
        qtxtLeaveGrp9.Clear()
        qtxtLeaveGrp10.Clear()
        qtxtLeaveGrp11.Clear()
        qtxtLeaveGrp12.Clear()
        qtxtLeaveGrp13.Clear()
        qtxtLeaveGrp14.Clear()
        qtxtLeaveGrp15.Clear()
        qtxtLeaveGrp16.Clear()
        qtxtLeaveGrp17.Clear()
        qtxtLeaveGrp18.Clear()
        qtxtLeaveGrp19.Clear()
        qtxtLeaveGrp20.Clear()

    End Sub
#End Region

End Class
