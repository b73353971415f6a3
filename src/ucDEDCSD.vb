' Builds the selection panel for a district deduction report and turns it into one fixed-width
' request message. On load, the district tab is kept only for the "dedcsdsd" tree node; its combos
' and grid are filled from the shared district dictionary. GetData then encodes the chosen
' districts as a 100-character Y/N string, one flag per district number from 1 to 100, and appends
' the option fields. The shared Send method puts a user and site header in front of that data.
' Send reads the instance held in frmReport.DEDCSD, so the panel must already be loaded there.
Imports TELTANORSystem

Public Class ucDEDCSD

    ''' <summary>
    ''' True only when the district tab is in use; GetData reads it to choose between the selected
    ''' districts and the logged-on user's district.
    ''' </summary>
    Private _DistrictSelection As Boolean

    ''' <summary>
    ''' District numbers and "number - name" labels filled by PopulateDisNo, with room for 101
    ''' entries; unused slots stay Nothing and every loop skips them.
    ''' </summary>
    Private arrayDisNo(100) As String
    Private arrayDisName(100) As String
    ''' <summary>
    ''' Shared loop variables that GetSchoolDis, LoadPageDistrict and PopulateDisNo's final loop all
    ''' reuse.
    ''' </summary>
    Private counter As Integer
    Private count As Integer
    ''' <summary>
    ''' Range bounds as text, set by the From/To combo handlers and parsed with CInt in
    ''' LoadPageDistrict.
    ''' </summary>
    Private startNum As String
    Private endNum As String

    ' Retrieve Get 
    Public ReadOnly Property DistrictSelection() As Boolean
        Get
            Return _DistrictSelection
        End Get
    End Property

    Private Sub ucDEDCSD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.qbttnBargUnit.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()

        ' Any other node removes the district tab, so later tab indexes shift down by one.
        If LCase(frmReport.selTree.ToString) = "dedcsdsd" Then
            _DistrictSelection = True
            PopulateDisNo()
            LoadPageDistrict()
        Else
            _DistrictSelection = False
            Me.tabSelections.TabPages(0).Enabled = False
            Me.tabSelections.TabPages(0).Visible = False
            Me.tabSelections.Controls.Remove(tabSelections.TabPages(0))
        End If

        qcboOption.SelectedIndex = 0
        qcboZero.SelectedIndex = 0
        qcboReportOpt.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Appends one flag per district number from 1 to 100 to sd. A district gets "Y" when it exists
    ''' in arrayDisNo and passes the chosen action's test, else "N". Example: districts 3, 7 and 12
    ''' with range From 5 To 10 give "Y" at position 7 and "N" at 3 and 12.
    ''' </summary>
    Private Sub GetSchoolDis(ByRef sd As String)
        Dim sldNos(100) As String
        'this should remain an integer array!!!
        Dim sldNum(arrayDisNo.Length) As Integer
        Dim rangeCount As Integer = 0
        For count = 0 To arrayDisNo.Length - 1
            If Not arrayDisNo(count) Is Nothing Then
                sldNum(rangeCount) = CInt(arrayDisNo(count))
                rangeCount = rangeCount + 1
            End If
        Next

        ' Index 1 selects all districts, 2 an inclusive From/To range, 3 everything outside that
        ' range, and 4 the user's own district; 5, 0 and any other index leave every flag "N".
        If qcmbBxAction.SelectedIndex = 1 Then
            'All Districts
            For count = 1 To 100
                For counter = 0 To sldNum.Length - 1
                    If sldNum(counter) = count Then
                        sldNos(count) = "Y"
                    End If
                Next
            Next
        ElseIf qcmbBxAction.SelectedIndex = 2 Then
            'Range
            For count = 1 To 100
                For counter = 0 To sldNum.Length - 1
                    If sldNum(counter) = count And (sldNum(counter) >= CInt(qcmbBxFrom.SelectedItem.ToString)) And (sldNum(counter) <= CInt(qcmbBxTo.SelectedItem.ToString)) Then
                        sldNos(count) = "Y"
                    End If
                Next
            Next
        ElseIf qcmbBxAction.SelectedIndex = 3 Then
            ' exclude selection from to 
            For count = 1 To 100
                For counter = 0 To sldNum.Length - 1
                    If sldNum(counter) = count And ((sldNum(counter) < CInt(qcmbBxFrom.SelectedItem.ToString)) Or (sldNum(counter) > CInt(qcmbBxTo.SelectedItem.ToString))) Then
                        sldNos(count) = "Y"
                    End If
                Next
            Next
        ElseIf qcmbBxAction.SelectedIndex = 4 Then
            'logon
            For count = 1 To 100
                For counter = 0 To sldNum.Length - 1
                    If sldNum(counter) = count And sldNum(counter) = CInt(TELTANORNetBase.TELTANORClass.UserDiNo) Then
                        sldNos(count) = "Y"
                    End If
                Next
            Next
        ElseIf qcmbBxAction.SelectedIndex = 5 Then
        Else
        End If

        ' Slot 0 is never used, so exactly 100 characters are appended here.
        For count = 1 To 100
            If sldNos(count) Is Nothing Then
                sldNos(count) = "N"
            End If
            sd = sd & sldNos(count)
        Next

        ' These 49 trailing spaces are cut off again by the Substring(0, 100) in GetData.
        For count = 103 To 151
            sd = sd & " "
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the grid as a one-column table of "number - name" labels, using the same action
    ''' tests as GetSchoolDis but applied to the number parsed from each label. Range modes add rows
    ''' only once both From and To have an index above 0, which is treated as unset.
    ''' </summary>
    Private Sub LoadPageDistrict()

        Dim refDistrictTable As New DataTable("District")
        Dim refDistrictRow As DataRow = Nothing

        Dim countIndexDistName As New DataColumn("District")
        refDistrictTable.Columns.Add(countIndexDistName)

        For counter = 0 To arrayDisName.Length - 1
            If Not arrayDisName(counter) Is Nothing Then
                If qcmbBxAction.SelectedIndex = 1 Then
                    refDistrictRow = refDistrictTable.NewRow()
                    refDistrictRow(0) = arrayDisName(counter)
                    refDistrictTable.Rows.Add(refDistrictRow)
                ElseIf qcmbBxAction.SelectedIndex = 2 AndAlso qcmbBxFrom.SelectedIndex > 0 AndAlso qcmbBxTo.SelectedIndex > 0 AndAlso (DisNameNum(arrayDisName(counter)) >= CInt(startNum) And DisNameNum(arrayDisName(counter)) <= CInt(endNum)) Then
                    If qcmbBxFrom.SelectedIndex > 0 And qcmbBxTo.SelectedIndex > 0 Then
                        refDistrictRow = refDistrictTable.NewRow()
                        refDistrictRow(0) = arrayDisName(counter)
                        refDistrictTable.Rows.Add(refDistrictRow)
                    End If
                ElseIf qcmbBxAction.SelectedIndex = 3 AndAlso qcmbBxFrom.SelectedIndex > 0 AndAlso qcmbBxTo.SelectedIndex > 0 AndAlso (DisNameNum(arrayDisName(counter)) < CInt(startNum) Or DisNameNum(arrayDisName(counter)) > CInt(endNum)) Then
                    If qcmbBxFrom.SelectedIndex > 0 And qcmbBxTo.SelectedIndex > 0 Then
                        refDistrictRow = refDistrictTable.NewRow()
                        refDistrictRow(0) = arrayDisName(counter)
                        refDistrictTable.Rows.Add(refDistrictRow)
                    End If
                ElseIf qcmbBxAction.SelectedIndex = 4 AndAlso (DisNameNum(arrayDisName(counter)) = CInt(TELTANORNetBase.TELTANORClass.UserDiNo)) Then
                    refDistrictRow = refDistrictTable.NewRow()
                    refDistrictRow(0) = arrayDisName(counter)
                    refDistrictTable.Rows.Add(refDistrictRow)
                End If
            End If
        Next

        ' Assigning a new table replaces whatever the grid held before, including columns cleared
        ' by the action handler.
        qgrdNtDistrict.DataSource = refDistrictTable
        qgrdNtDistrict.Columns(0).Width = 280
    End Sub

    ''' <summary>
    ''' Parses the number in front of the " - " separator that PopulateDisNo writes, for example "12
    ''' - North" gives 12.
    ''' </summary>
    Private Function DisNameNum(ByVal disName As String) As Integer
        Return CInt(disName.Substring(0, disName.IndexOf(" - ")))
    End Function

    ''' <summary>
    ''' Copies every district with a number above 0 from the shared dictionary into the two arrays,
    ''' then sorts them and fills both range combos with the numbers. More than 101 such districts
    ''' would run past the array bounds.
    ''' </summary>
    Private Sub PopulateDisNo()
        Dim counter As Integer = 0

        For Each i As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In RalviDor.EntryPoint._DistrictDictionary
            Dim key As String = CType(i.Value, Databases.PERPAY.DISTRICT).No
            Dim value As String = CType(i.Value, Databases.PERPAY.DISTRICT).Name

            If CInt(key) > 0 Then
                arrayDisNo(counter) = key
                arrayDisName(counter) = key & " - " & value
                counter = counter + 1
            End If
        Next

        ' The arrays are sorted separately and as strings, so "10" comes before "9". Nothing
        ' entries sort ahead of the filled ones, so the filled entries end up at the end.
        Array.Sort(arrayDisNo)
        Array.Sort(arrayDisName)

        For counter = 0 To arrayDisNo.Length - 1
            If Not arrayDisNo(counter) Is Nothing Then
                qcmbBxFrom.Items.Add(arrayDisNo(counter))
                qcmbBxTo.Items.Add(arrayDisNo(counter))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the 100-flag district string followed by the From/To codes, three one-letter option
    ''' codes, ten bargaining-unit codes and the report name, each passed to GetFixedLengthString
    ''' with the width shown.
    ''' </summary>
    Private Function GetData() As String

        Dim DeDCSD As String = ""
        Dim fpos As Integer


        If _DistrictSelection Then
            GetSchoolDis(DeDCSD)
            DeDCSD = DeDCSD.Substring(0, 100)
        Else
            ' Without district selection, only the user's own district is flagged. Example:
            ' district 7 gives fpos 6, Insert makes 101 characters, Substring trims it back to
            ' 100, and the Replace turns the spaces into "N", leaving "Y" at position 7.
            fpos = CInt(TELTANORNetBase.TELTANORClass.UserDiNo) - 1
            DeDCSD = Space(100)
            DeDCSD = DeDCSD.Insert(fpos, "Y")
            DeDCSD = DeDCSD.Substring(0, 100)
            DeDCSD = DeDCSD.Replace(Space(1), "N")
        End If


        Dim returnData As New Text.StringBuilder(4000)
        returnData.Append(DeDCSD)
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtFrom.Text, 4, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtTo.Text, 4, " "c, True))
        ' Only the first letter of each option combo's text is sent.
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(Strings.Left((frmReport.DEDCSD.qcboOption.Text), 1), 1, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(Strings.Left((frmReport.DEDCSD.qcboZero.Text), 1), 1, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(Strings.Left((frmReport.DEDCSD.qcboReportOpt.Text), 1), 1, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU01.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU02.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU03.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU04.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU05.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU06.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU07.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU08.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU09.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtBU10.Text, 2, " "c, True))
        returnData.Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.DEDCSD.qtxtReportName.Text, 30, " "c, True))

        Return returnData.ToString
    End Function


    ''' <summary>
    ''' Builds the outgoing message: report code "00", the user's district padded to 3, year and
    ''' site padded to 4, 37 spaces, the program string, then GetData. PadLeft only pads, so longer
    ''' values are not cut.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim report As String = "00"
        Dim district As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim year As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim sitecode As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim program As String = "dedcsdst.!pjsch.!pact         "
        Dim i As Integer
        Dim Blank As String = ""
        For i = 1 To 37
            Blank = Blank & " "
        Next i
        Dim data As String = frmReport.DEDCSD.GetData()
        msgSend = report & district & year & sitecode & Blank & program & data
    End Sub


    ''' <summary>
    ''' Clears the whole group for the "dedcsdld" node. Otherwise it clears only the currently
    ''' selected tab, either the district selection or the report options.
    ''' </summary>
    Public Sub ClearField()

        If LCase(frmReport.selTree.ToString) = "dedcsdld" Then
            modGlobal.ClearControls2(grpMain.Controls)
        Else
            If tabSelections.SelectedIndex = 0 Then
                qcmbBxAction.SelectedIndex = 0
                qgrdNtDistrict.Columns.Clear()

            ElseIf tabSelections.SelectedIndex = 1 Then
                qtxtFrom.Clear()
                qtxtTo.Clear()
                qcboOption.SelectedIndex = 0
                qcboZero.SelectedIndex = 0
                qcboReportOpt.SelectedIndex = 0
                qtxtBU01.Clear()
                qtxtBU02.Clear()
                qtxtBU03.Clear()
                qtxtBU04.Clear()
                qtxtBU05.Clear()
                qtxtBU06.Clear()
                qtxtBU07.Clear()
                qtxtBU08.Clear()
                qtxtBU09.Clear()
                qtxtBU10.Clear()
                qtxtReportName.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets through only the digits 0 to 9 and backspace (code 8); every other key is swallowed.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    Private Sub qbttnBargUnit_Click(sender As Object, e As EventArgs) Handles qbttnBargUnit.Click
        Dim j As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        j._frmReport = frmReport
        j.Show()
    End Sub

    ''' <summary>
    ''' Zero-pads a non-blank code to 4 digits on leaving the box, for example "42" becomes "0042".
    ''' </summary>
    Private Sub qtxtFrom_Leave(sender As Object, e As EventArgs) Handles qtxtFrom.Leave
        If Trim(qtxtFrom.Text) <> "" Then
            qtxtFrom.Text = qtxtFrom.Text.PadLeft(4, "0"c)
        End If
    End Sub

    Private Sub qtxtTo_Leave(sender As Object, e As EventArgs) Handles qtxtTo.Leave
        If Trim(qtxtTo.Text) <> "" Then
            qtxtTo.Text = qtxtTo.Text.PadLeft(4, "0"c)
        End If
    End Sub

    ''' <summary>
    ''' Setting the From/To SelectedIndex here also raises their change handlers, which refresh
    ''' startNum and endNum. Actions 0 and 5 only clear the grid, 1 and 4 reload it with the range
    ''' combos locked, and 2 and 3 enable those combos before reloading.
    ''' </summary>
    Private Sub qcmbBxAction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcmbBxAction.SelectedIndexChanged
        If qcmbBxAction.SelectedIndex = 0 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            qgrdNtDistrict.Columns.Clear()
            'clear grid
        ElseIf qcmbBxAction.SelectedIndex = 1 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0

            LoadPageDistrict()
        ElseIf qcmbBxAction.SelectedIndex = 4 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            LoadPageDistrict()
        ElseIf qcmbBxAction.SelectedIndex = 5 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            qgrdNtDistrict.Columns.Clear()
        Else
            qcmbBxFrom.Enabled = True
            qcmbBxTo.Enabled = True
            qgrdNtDistrict.Columns.Clear()
            LoadPageDistrict()
        End If
    End Sub

    ''' <summary>
    ''' Stores the new lower bound and reloads the grid only once an upper bound has also been
    ''' chosen.
    ''' </summary>
    Private Sub qcmbBxFrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcmbBxFrom.SelectedIndexChanged
        startNum = qcmbBxFrom.SelectedItem.ToString
        If qcmbBxTo.SelectedIndex > 0 Then
            LoadPageDistrict()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the From handler: stores the upper bound and reloads only when a lower bound is
    ''' already set.
    ''' </summary>
    Private Sub qcmbBxTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcmbBxTo.SelectedIndexChanged
        endNum = qcmbBxTo.SelectedItem.ToString
        If qcmbBxFrom.SelectedIndex > 0 Then
            LoadPageDistrict()
        End If


    End Sub
End Class
