' Gathers report options on a user control and turns them into one fixed-width text message. On
' load, three dropdowns (mode, sort, masking) are filled from small code/display tables, each with
' a default code selected. The shared Send routine builds a header from the current user's values
' and appends the option string that GetData reads. GetData reads the controls of the PAYCCD
' control on the default frmReport instance, so the form must be open and filled in before Send is
' called. ClearField puts the controls back to the defaults that loading set.
Imports System.Text


Public Class ucPAYCCD
    Private _dtDistrict As New DataTable
    Private holdLDistrictName As String

    ''' <summary>
    ''' The dropdowns are bound on load so each already has a selected code before GetData can read
    ''' SelectedValue.
    ''' </summary>
    Private Sub ucPAYCCD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDropdown()
    End Sub

    ''' <summary>
    ''' Each table has a Code column, used as ValueMember, and a Display column. SelectedValue
    ''' therefore yields the short code that GetData writes into the message, not the text the user
    ''' sees.
    ''' </summary>
    Private Sub LoadDropdown()
        Try
            Dim tblCombo As New DataTable("ModeCombo")
            Try
                tblCombo.Clear()
                tblCombo.Columns.Add("Code", Type.GetType("System.String"))
                tblCombo.Columns.Add("Display", Type.GetType("System.String"))
                Dim drowThis As DataRow
                drowThis = tblCombo.NewRow
                drowThis("Code") = "R"
                drowThis("Display") = "Report Only"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "U"
                drowThis("Display") = "Update and Report"
                tblCombo.Rows.Add(drowThis)
            Catch ex As Exception

            End Try
            cboMode.DataSource = tblCombo
            cboMode.DisplayMember = "Display"
            cboMode.ValueMember = "Code"
            ' These default codes (R, 1, 5) are repeated in ClearField, so a change here should be
            ' made there too.
            cboMode.SelectedValue = "R"
        Catch ex As Exception

        End Try

        Try
            Dim tblCombo As New DataTable("SortCombo")
            Try
                tblCombo.Clear()
                tblCombo.Columns.Add("Code", Type.GetType("System.String"))
                tblCombo.Columns.Add("Display", Type.GetType("System.String"))
                Dim drowThis As DataRow
                drowThis = tblCombo.NewRow
                drowThis("Code") = "1"
                drowThis("Display") = "Emp Name"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "2"
                drowThis("Display") = "BU, Action, Emp Name"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "3"
                drowThis("Display") = "BU, Emp Name"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "4"
                drowThis("Display") = "Action, BU, Emp Name"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "5"
                drowThis("Display") = "Action, Emp Name"
                tblCombo.Rows.Add(drowThis)

            Catch ex As Exception

            End Try
            cboSort.DataSource = tblCombo
            cboSort.DisplayMember = "Display"
            cboSort.ValueMember = "Code"
            cboSort.SelectedValue = "1"
        Catch ex As Exception

        End Try

        Try
            Dim tblCombo As New DataTable("MaskingCombo")
            Try
                tblCombo.Clear()
                tblCombo.Columns.Add("Code", Type.GetType("System.String"))
                tblCombo.Columns.Add("Display", Type.GetType("System.String"))
                Dim drowThis As DataRow
                ' The masking list holds the digits 0 through 9 followed by L and R, twelve codes
                ' in all, and "5" is selected below.
                For index As Integer = 0 To 9
                    drowThis = tblCombo.NewRow
                    drowThis("Code") = index.ToString
                    drowThis("Display") = index.ToString
                    tblCombo.Rows.Add(drowThis)
                Next
                drowThis = tblCombo.NewRow
                drowThis("Code") = "L"
                drowThis("Display") = "L"
                tblCombo.Rows.Add(drowThis)
                drowThis = tblCombo.NewRow
                drowThis("Code") = "R"
                drowThis("Display") = "R"
                tblCombo.Rows.Add(drowThis)
            Catch ex As Exception

            End Try
            cboMasking.DataSource = tblCombo
            cboMasking.DisplayMember = "Display"
            cboMasking.ValueMember = "Code"
            cboMasking.SelectedValue = "5"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds the option block field by field: the effective date padded to 6 characters, then one
    ''' character each for mode, sort and masking. PadRight only adds spaces and never cuts, so a
    ''' longer date moves every field after it. For example, date "0701" with the defaults gives
    ''' "0701  R15", 9 characters.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)

        With My.Forms.frmReport.PAYCCD

            sb.Append(.txtEffDate.Text.ToString.PadRight(6, " "c))
            sb.Append(.cboMode.SelectedValue.ToString.PadRight(1, " "c))
            sb.Append(.cboSort.SelectedValue.ToString.PadRight(1, " "c))
            sb.Append(.cboMasking.SelectedValue.ToString.PadRight(1, " "c))

        End With
        Return sb.ToString
    End Function

#Region "MUST HAVE THIS SUBROUTINE TO SEND DATA TO DB2"
    ''' <summary>
    ''' The finished message is returned through the ByRef argument. Its layout is report ID (2),
    ''' district number (3), calendar year (4) and site (4), then 37 spaces, the program name field
    ''' and the option block.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strReportID As String = "00"
        ' Left-padding with zeros makes a value such as "7" become "007"; longer values are kept
        ' whole and shift the fields after them.
        Dim strDino As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim strClndryr As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        ' The trailing spaces are part of this fixed-width program name field, so they must not be
        ' trimmed.
        Dim strPgmName As String = "payccdst.!pjsch.!pact         "
        Dim strData As String = My.Forms.frmReport.PAYCCD.GetData()

        'combine the fixed fields with 37 spaces, the name of program and the extract's data to create the message to be sent out.
        'ReportID (2), Dino (3), ClndrYr (4), UserSite (4), 37 spaces, pgmname, Data

        msgSend = strReportID + strDino + strClndryr + strUserSite + Space(37) + strPgmName + strData
    End Sub
#End Region

    ''' <summary>
    ''' Public so the hosting form can reset the control. It uses the same defaults that
    ''' LoadDropdown selects.
    ''' </summary>
    Public Sub ClearField()
        Try
            With Me
                .txtEffDate.Text = ""
                .cboMode.SelectedValue = "R"
                .cboSort.SelectedValue = "1"
                .cboMasking.SelectedValue = "5"

            End With
        Catch ex As Exception

        End Try
    End Sub

End Class
