' Sets up a payroll report selection screen and turns its entries into one fixed-width request
' string. Load fills four drop-downs and clears the fields. Four lookup buttons each read a row of
' ten text boxes, record which row in _LookupType, and open a master-file picker; its ReturnData
' event writes the chosen values back into that same row. Send builds a header from the user's
' district, year and site and appends GetData, which lays out the title, the four codes, the
' termination date and the forty row entries in a fixed order. The row boxes are found by name, so
' every TxtBU, TxtRC, TxtCG and TxtPL box numbered 1 to 10 must sit directly in this control's
' Controls collection.
Imports QSSSystem.QSSNetBase
Imports QSSSystem.GUI

Public Class ucPay021

    ''' <summary>
    ''' Holds "BU", "RC", "CG" or "PL" from the last lookup button clicked. ReturnData reads it to
    ''' pick which row of boxes receives the picker's values, so the most recent click decides even
    ''' if an earlier picker is still open.
    ''' </summary>
    Dim _LookupType As String = ""

    ''' <summary>
    ''' Declared WithEvents so ReturnData is handled for whichever picker instance was assigned
    ''' last; each button click replaces the previous instance.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2

    Private Sub ucBM0220_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drop-downs must be bound before ClearField runs, because ClearField selects by
        ' SelectedValue and that only matches rows of a bound data source.
        LoadDropDowns()
        ClearField()

        'Set Tooltips and Images for Toolbar
        frmReport.tlStrpBttnClear.ToolTipText = "Clear Report Selections [Shift+F1]"
        frmReport.ClearScreenToolStripMenuItem.Text = "Clear Report Selections"

        'Images
        BtnBargUnit.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        BtnReportCode.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        BtnControlGroup.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        BtnPayLocation.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub

    ''' <summary>
    ''' Builds a two-column Value/Description table for each combo and binds it; Value is the code
    ''' that GetData later writes into the request, and Description is what the user sees.
    ''' </summary>
    Private Sub LoadDropDowns()
        Dim dt As New DataTable
        Dim dr As DataRow

        'cboPayrollType
        With dt
            .Columns.Add("Value")
            .Columns.Add("Description")

            dr = .NewRow()
            dr("Value") = "R"
            dr("Description") = "Regular Payroll"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "S"
            dr("Description") = "Supplemental Payroll"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "B"
            dr("Description") = "Both"
            .Rows.Add(dr)
        End With

        With cboPayrollType
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = "R"
        End With

        ' A fresh table is made for each combo so that no two combos share a data source or
        ' selection.
        dt = New DataTable

        With dt
            .Columns.Add("Value")
            .Columns.Add("Description")

            dr = .NewRow()
            dr("Value") = "1"
            dr("Description") = "District/Name"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "2"
            dr("Description") = "District/Pay Code/Name"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "3"
            dr("Description") = "District/Control Group/Name"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "4"
            dr("Description") = "District/Pay Location/Name"
            .Rows.Add(dr)

        End With

        With cboSortOption
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = "1"
        End With

        dt = New DataTable

        With dt
            .Columns.Add("Value")
            .Columns.Add("Description")

            ' Twelve mask choices in all: the digits 0 to 9 as text, then L and R, each shown with
            ' its own code as the description.
            For i = 0 To 9
                dr = .NewRow()
                dr("Value") = i.ToString
                dr("Description") = i.ToString
                .Rows.Add(dr)
            Next

            dr = .NewRow()
            dr("Value") = "L"
            dr("Description") = "L"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "R"
            dr("Description") = "R"
            .Rows.Add(dr)

        End With

        With cboSSNMask
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
            ' The default "0" matches the reset in ClearField.
            .SelectedValue = "0"
        End With

        dt = New DataTable

        With dt
            .Columns.Add("Value")
            .Columns.Add("Description")

            dr = .NewRow()
            dr("Value") = "Y"
            dr("Description") = "Yes"
            .Rows.Add(dr)

            dr = .NewRow()
            dr("Value") = "N"
            dr("Description") = "No"
            .Rows.Add(dr)

        End With

        With cboTerminated
            .DataSource = dt
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = "N"
        End With

    End Sub

    Private Sub BtnBargUnit_Click(sender As Object, e As EventArgs) Handles BtnBargUnit.Click
        Try
            Dim strFields(9) As String
            Dim ctrlTB As TextBox
            ' Reads the current ten unit codes so the picker can open with them. A missing box
            ' makes Me.Controls return Nothing, and the resulting exception lands in the catch
            ' below as a message box.
            For x As Integer = 1 To 10
                Dim ctrlstring As String = "TxtBU" + x.ToString
                ctrlTB = Me.Controls(ctrlstring)
                strFields(x - 1) = ctrlTB.Text.ToString
            Next

            _LookupType = "BU"

            ' The picker is shown modeless, so this handler returns at once and the chosen values
            ' arrive later through ReturnData.
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.BargainingUnit, 10, strFields, "")
            MasterFileLookup.Show()

        Catch ex As Exception
            MessageBox.Show("Unable to open the lookup: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnReportCode_Click(sender As Object, e As EventArgs) Handles BtnReportCode.Click
        Try
            Dim strFields(9) As String
            Dim ctrlTB As TextBox
            For x As Integer = 1 To 10
                Dim ctrlstring As String = "TxtRC" + x.ToString
                ctrlTB = Me.Controls(ctrlstring)

                strFields(x - 1) = ctrlTB.Text.ToString
            Next

            _LookupType = "RC"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ReportCode, 10, strFields, "")
            MasterFileLookup.Show()

        Catch ex As Exception
            MessageBox.Show("Unable to open the lookup: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnControlGroup_Click(sender As Object, e As EventArgs) Handles BtnControlGroup.Click
        Try
            Dim strFields(9) As String
            Dim ctrlTB As TextBox
            For x As Integer = 1 To 10
                Dim ctrlstring As String = "TxtCG" + x.ToString
                ctrlTB = Me.Controls(ctrlstring)

                strFields(x - 1) = ctrlTB.Text.ToString
            Next

            _LookupType = "CG"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ControlGroup, 10, strFields, "")
            MasterFileLookup.Show()

        Catch ex As Exception
            MessageBox.Show("Unable to open the lookup: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnPayLocation_Click(sender As Object, e As EventArgs) Handles BtnPayLocation.Click
        Try
            Dim strFields(9) As String
            Dim ctrlTB As TextBox
            For x As Integer = 1 To 10
                Dim ctrlstring As String = "TxtPL" + x.ToString
                ctrlTB = Me.Controls(ctrlstring)

                strFields(x - 1) = ctrlTB.Text.ToString
            Next

            _LookupType = "PL"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PayLocation, 10, strFields, "")
            MasterFileLookup.Show()

        Catch ex As Exception
            MessageBox.Show("Unable to open the lookup: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' holdValues is expected to hold at least ten entries, with index 0 going to box 1. If it is
    ''' shorter, the boxes filled before the out-of-range index keep their new values and the rest
    ''' stay as they were, because the exception is caught and dropped.
    ''' </summary>
    Private Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData
        Try

            Select Case _LookupType
                Case "BU"
                    For i As Integer = 1 To 10
                        Dim ctrlstring As String = "TxtBU" + i.ToString
                        CType(Me.Controls(ctrlstring), TextBox).Text = holdValues(i - 1)
                    Next

                Case "RC"
                    For i As Integer = 1 To 10
                        Dim ctrlstring As String = "TxtRC" + i.ToString
                        CType(Me.Controls(ctrlstring), TextBox).Text = holdValues(i - 1)

                    Next

                Case "CG"
                    For i As Integer = 1 To 10
                        Dim ctrlstring As String = "TxtCG" + i.ToString
                        CType(Me.Controls(ctrlstring), TextBox).Text = holdValues(i - 1)

                    Next

                Case "PL"
                    For i As Integer = 1 To 10
                        Dim ctrlstring As String = "TxtPL" + i.ToString
                        CType(Me.Controls(ctrlstring), TextBox).Text = holdValues(i - 1)

                    Next
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores the same defaults that LoadDropDowns picks, so Load and the toolbar clear both give
    ''' an identical starting screen.
    ''' </summary>
    Sub ClearField()
        txtReportTitle.Clear()
        cboPayrollType.SelectedValue = "R"
        cboSortOption.SelectedValue = "1"
        cboSSNMask.SelectedValue = "0"
        cboTerminated.SelectedValue = "N"
        dtpTermDate.ClearDate()

        For i = 1 To 10
            Dim ctrlstring As String = "TxtBU" + i.ToString
            CType(Controls(ctrlstring), TextBox).Text = ""
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtRC" + i.ToString
            CType(Controls(ctrlstring), TextBox).Text = ""
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtCG" + i.ToString
            CType(Controls(ctrlstring), TextBox).Text = ""
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtPL" + i.ToString
            CType(Controls(ctrlstring), TextBox).Text = ""
        Next

    End Sub

    ''' <summary>
    ''' Shared, so it reaches the live instance through frmReport.PAY021 rather than Me. PadLeft
    ''' only widens a value, so a district of "7" becomes "007" and a site of "12" becomes "0012".
    ''' With values no longer than their widths, the header is 2+3+4+4 = 13 characters, then 37
    ''' spaces, then the 21-character command plus 9 spaces, which makes 80 characters before the
    ''' report data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim applProcess As String = "00" 'Constant (00)
        Dim diNo As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim fiscalYear As String = QSSClass.UserYear.PadLeft(4, "0"c)
        Dim sysCode As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim processCommand As String = "pay021st.!pjsch.!pact" + Space(9)

        Dim data As String = frmReport.PAY021.GetData

        msgSend = applProcess + diNo + fiscalYear + sysCode + Space(37) + processCommand + data

    End Sub


    ''' <summary>
    ''' Fields are appended in a fixed order and each has a fixed width, so every value lands at the
    ''' same position each time. The layout is the title (width 30); payroll type, sort option, SSN
    ''' mask and terminated flag (width 1 each); the termination date; ten bargaining units and ten
    ''' report codes (width 2 each); then ten control groups and ten pay locations (width 4 each).
    ''' </summary>
    Private Function GetData() As String
        Dim s As New System.Text.StringBuilder(4000)

        With s
            .Append(GetFixedLengthString(txtReportTitle.Text, 30, " "c, True))
            .Append(GetFixedLengthString(cboPayrollType.SelectedValue.ToString, 1, " "c, True))
            .Append(GetFixedLengthString(cboSortOption.SelectedValue.ToString, 1, " "c, True))
            .Append(GetFixedLengthString(cboSSNMask.SelectedValue.ToString, 1, " "c, True))
            .Append(GetFixedLengthString(cboTerminated.SelectedValue.ToString, 1, " "c, True))
        End With

        s.Append(getMMDDCCYYStringFromDate(dtpTermDate.DateOnScreen))

        For i = 1 To 10
            Dim ctrlstring As String = "TxtBU" + i.ToString
            Dim ctrlTB As TextBox
            ctrlTB = Controls(ctrlstring)

            ' A blank box still yields two spaces, so the fields after it keep their positions. A
            ' filled box goes through GetFixedLengthString with pad character "0" and False,
            ' unlike the title, which uses a space and True.
            If ctrlTB.Text.Trim <> "" Then
                s.Append(GetFixedLengthString(ctrlTB.Text, 2, "0"c, False))
            Else
                s.Append(Space(2))
            End If
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtRC" + i.ToString
            Dim ctrlTB As TextBox
            ctrlTB = Controls(ctrlstring)

            If ctrlTB.Text.Trim <> "" Then
                s.Append(GetFixedLengthString(ctrlTB.Text, 2, "0"c, False))
            Else
                s.Append(Space(2))
            End If
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtCG" + i.ToString
            Dim ctrlTB As TextBox
            ctrlTB = Controls(ctrlstring)

            If ctrlTB.Text.Trim <> "" Then
                ' Control groups are the only list passed a space pad and True, like the title.
                ' Pay locations below use "0" and False, like the two-character lists.
                s.Append(GetFixedLengthString(ctrlTB.Text, 4, " "c, True))
            Else
                s.Append(Space(4))
            End If
        Next

        For i = 1 To 10
            Dim ctrlstring As String = "TxtPL" + i.ToString
            Dim ctrlTB As TextBox
            ctrlTB = Controls(ctrlstring)

            If ctrlTB.Text.Trim <> "" Then
                s.Append(GetFixedLengthString(ctrlTB.Text, 4, "0"c, False))
            Else
                s.Append(Space(4))
            End If
        Next

        Return s.ToString
    End Function

End Class
