' Collects the options for a report request, turns them into a fixed-width string and builds the
' outgoing message from it. On load, three drop-downs are filled with fixed code/display pairs.
' The two picker buttons open selection windows tied to frmReport. GetData reads the title, fiscal
' year and drop-downs through frmReport.PPS810, but reads the schedule and category boxes from
' this instance's Controls. Send puts a header in front of GetData's output, and ClearField resets
' the drop-downs and text boxes.
Option Explicit On
Option Strict On
Imports TELTANORSystem.Constants
Imports TELTANORSystem.CoreRoutines
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Public Class ucPPS810
    Private _dtDistrict As New DataTable
    Private holdLDistrictName As String
    ''' <summary>
    ''' The drop-downs must be bound here before GetData runs, because GetData calls
    ''' SelectedValue.ToString, which throws if SelectedValue is Nothing.
    ''' </summary>
    Private Sub ucPPS810_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qbttnSalarySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        qbttnJobCat.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        LoadDropdown()
    End Sub
    Private Sub qbttnJobCat_Click(sender As System.Object, e As System.EventArgs) Handles qbttnJobCat.Click
        Try
            ' The window gets the fixed key "pps810" and a category name, and shares frmReport
            ' through _frmReport. Any exception while creating or showing it is discarded.
            Dim objChild As New frmMasterFileSelect("pps810", "job category", "")
            objChild._frmReport = frmReport
            objChild.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub qbttnSalarySchedule_Click(sender As System.Object, e As System.EventArgs) Handles qbttnSalarySchedule.Click
        Try
            Dim objChild As New frmMasterFileSelect("pps810", "salary schedule", "")
            objChild._frmReport = frmReport
            objChild.Show()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each of the three blocks builds a Code/Display table whose first row has a blank code and
    ''' reads "Select One ...". Each block has its own outer Try, so a failure in one does not stop
    ''' the others. The inner Try lets a partly built table still be bound.
    ''' </summary>
    Private Sub LoadDropdown()

        ' S S N Mask
        Try
            Dim dt As New DataTable("SSNMaskCombo")
            Dim objRow As DataRow

            Try
                dt.Clear()

                ' Columns
                dt.Columns.Add("Code", Type.GetType("System.String"))
                dt.Columns.Add("Display", Type.GetType("System.String"))

                ' Select One
                objRow = dt.NewRow
                objRow.Item("Code") = ""
                objRow.Item("Display") = "Select One ..."
                dt.Rows.Add(objRow)

                Dim x As Integer
                ' The mask codes are the digits 0 to 9, then L and R, giving 13 rows with the
                ' placeholder. Every code is one character, which matches the width of 1 used in
                ' GetData.
                For x = 0 To 9
                    objRow = dt.NewRow
                    objRow.Item("Code") = x.ToString
                    objRow.Item("Display") = x.ToString
                    dt.Rows.Add(objRow)
                Next
                objRow = dt.NewRow
                objRow.Item("Code") = "L"
                objRow.Item("Display") = "L"
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                objRow.Item("Code") = "R"
                objRow.Item("Display") = "R"
                dt.Rows.Add(objRow)

            Catch ex As Exception

            End Try

            cboSSNMask.DataSource = dt
            cboSSNMask.DisplayMember = "Display"
            cboSSNMask.ValueMember = "Code"
            ' Selecting the blank code shows the placeholder row. GetData then pads "" to width 1
            ' and emits a single space for this field.
            cboSSNMask.SelectedValue = ""
        Catch ex As Exception
        End Try
        ' Report Type
        Try
            Dim dt As New DataTable("ReportType")
            Dim objRow As DataRow

            Try
                dt.Clear()

                ' Columns
                dt.Columns.Add("Code", Type.GetType("System.String"))
                dt.Columns.Add("Display", Type.GetType("System.String"))

                ' Select One
                objRow = dt.NewRow
                objRow.Item("Code") = ""
                objRow.Item("Display") = "Select One ..."
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                ' Report type codes are one letter: M or A.
                objRow.Item("Code") = "M"
                objRow.Item("Display") = "Mismatches only"
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                objRow.Item("Code") = "A"
                objRow.Item("Display") = "Audit"
                dt.Rows.Add(objRow)
            Catch ex As Exception

            End Try

            cboReportType.DataSource = dt
            cboReportType.DisplayMember = "Display"
            cboReportType.ValueMember = "Code"
            cboReportType.SelectedValue = ""
        Catch ex As Exception
        End Try
        ' verifiy option
        Try
            Dim dt As New DataTable("VerifiyOption")
            Dim objRow As DataRow

            Try
                dt.Clear()

                ' Columns
                dt.Columns.Add("Code", Type.GetType("System.String"))
                dt.Columns.Add("Display", Type.GetType("System.String"))

                ' Select One
                objRow = dt.NewRow
                objRow.Item("Code") = ""
                objRow.Item("Display") = "Select One ..."
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                ' Verify options use the codes "1" to "4", again one character wide.
                objRow.Item("Code") = "1"
                objRow.Item("Display") = "Position Control vs Paylines"
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                objRow.Item("Code") = "2"
                objRow.Item("Display") = "Position Control vs W4"
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                objRow.Item("Code") = "3"
                objRow.Item("Display") = "Payline SDP vs W4 SDP"
                dt.Rows.Add(objRow)

                objRow = dt.NewRow
                objRow.Item("Code") = "4"
                objRow.Item("Display") = "Any Mismatch"
                dt.Rows.Add(objRow)
            Catch ex As Exception

            End Try

            cboVerifiyOption.DataSource = dt
            cboVerifiyOption.DisplayMember = "Display"
            cboVerifiyOption.ValueMember = "Code"
            cboVerifiyOption.SelectedValue = ""
        Catch ex As Exception
        End Try
    End Sub 'LoadDropdown
    ''' <summary>
    ''' The layout is title 30, mask 1, fiscal year 4, report type 1, verify option 1, then ten
    ''' 2-wide schedule fields and ten 4-wide category fields. That totals 97 characters when every
    ''' value fits. PadRight only pads, so longer text is kept whole and shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim stringBuilder As New System.Text.StringBuilder(4000)

        ' The header fields come from frmReport.PPS810, while the loops below scan Me.Controls.
        With frmReport.PPS810
            ' Report Title
            stringBuilder.Append(GetFixedLengthString(.txtReportTitle.Text, 30, Convert.ToChar(" "), True))
            ' S S N Mask
            stringBuilder.Append(.cboSSNMask.SelectedValue.ToString.PadRight(1, Convert.ToChar(" ")))
            ' Fiscal Year
            stringBuilder.Append(.txtFiscalYear.Text.ToString.PadRight(4, Convert.ToChar(" ")))
            ' Report Type
            stringBuilder.Append(.cboReportType.SelectedValue.ToString.PadRight(1, Convert.ToChar(" ")))
            ' Verifiy Option
            stringBuilder.Append(.cboVerifiyOption.SelectedValue.ToString.PadRight(1, Convert.ToChar(" ")))
            ' Salary Schedule Table
            Dim i As Integer
            ' The outer index loop fixes the output order by the number in the control name, not
            ' by the order of the Controls collection. If a numbered box is absent, nothing is
            ' appended for it and the later fields move left.
            For i = 1 To 10
                For Each ctl As Control In Me.Controls
                    ' This is an exact type test, so a control derived from TELTANORTextBox is
                    ' skipped.
                    If ctl.[GetType]() Is GetType(TELTANORTextBox) Then
                        Dim t1 As TELTANORTextBox = DirectCast(ctl, TELTANORTextBox)
                        Try
                            ' Names are compared for equality, so index 1 matches "qtxtSalSched1"
                            ' but not "qtxtSalSched10". A schedule entry "A" is emitted as "A ".
                            If t1.Name = "qtxtSalSched" + i.ToString Then
                                stringBuilder.Append(t1.Text.Trim.ToString.PadRight(2, Convert.ToChar(" ")))
                            End If

                        Catch ex As Exception
                        End Try

                    End If
                Next
            Next
            ' Job Category Table
            For i = 1 To 10
                ' The same scan is used for job categories at width 4. For example, "12" becomes
                ' "12" followed by two spaces.
                For Each ctl As Control In Me.Controls
                    If ctl.[GetType]() Is GetType(TELTANORTextBox) Then
                        Dim t1 As TELTANORTextBox = DirectCast(ctl, TELTANORTextBox)
                        Try
                            If t1.Name = "qtxtJobCat" + i.ToString Then
                                stringBuilder.Append(t1.Text.Trim.ToString.PadRight(4, Convert.ToChar(" ")))
                            End If

                        Catch ex As Exception
                        End Try

                    End If
                Next
            Next


        End With


        Return (stringBuilder.ToString())
    End Function
    ''' <summary>
    ''' Send is Shared, so it reaches the panel data through frmReport.PPS810. The header is "00",
    ''' then the user number zero-padded to 3 (for example "7" becomes "007"), year and site each
    ''' zero-padded to 4, and 37 spaces. That makes 50 characters before the table string when the
    ''' values fit.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim sLineManager As String = "00"
        Dim sUserNo As String = UserDiNo.PadLeft(3, Convert.ToChar("0"))
        Dim sYear = UserYear.PadLeft(4, Convert.ToChar("0"))
        Dim sSite = UserSite.PadLeft(4, Convert.ToChar("0"))
        ' This fixed table string sits between the 37 spaces and the report data.
        Dim sTable As String = "PPS810st.!pjsch.!pact         "
        Dim data As String = frmReport.PPS810.GetData

        msgSend = String.Concat(sLineManager, sUserNo, sYear, sSite, Space(37), sTable, data)

    End Sub 'Send
    ''' <summary>
    ''' The drop-downs go back to their blank placeholder row. Any exception stops the rest of the
    ''' clearing without notice.
    ''' </summary>
    Public Sub ClearField()

        Try
            ' S S N Mask
            cboSSNMask.SelectedValue = ""
            ' Report Type
            cboReportType.SelectedValue = ""
            ' Verifiy Option
            cboVerifiyOption.SelectedValue = ""
            ' This clears every TELTANORTextBox on the panel, including the title and fiscal year,
            ' not just the schedule and category boxes.
            For Each ctl As Control In Me.Controls
                ' Like GetData, this uses an exact type test, so controls of a derived type keep
                ' their text.
                If ctl.[GetType]() Is GetType(TELTANORTextBox) Then
                    Dim t1 As TELTANORTextBox = DirectCast(ctl, TELTANORTextBox)
                    t1.Text = ""
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' The window key is the first six characters of frmReport.selTree. Substring throws if selTree
    ''' is shorter than six characters, and with no Try here the exception leaves the handler.
    ''' </summary>
    Private Sub qbtnBargainingUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim objChild As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        objChild._frmReport = frmReport
        objChild.Show()

    End Sub
    ''' <summary>
    ''' Follows the same pattern as the bargaining unit handler, opening the "deductions" list with
    ''' the same selTree key.
    ''' </summary>
    Private Sub qbtnVolDed_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim objChild As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "deductions", "")
        objChild._frmReport = frmReport
        objChild.Show()

    End Sub
End Class
