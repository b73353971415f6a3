' Builds a fixed-format report request from this user control. On load, three drop-downs are
' filled from in-memory tables. GetData packs the title, the payroll ID and the three selected
' values into one string, and Send puts a header of table code, user DI number, year, site,
' padding and program field in front of it. Send is Shared and reads through frmReport.XPI410, so
' that instance's drop-downs need selected values, since each one is converted with ToString.
Imports System.text
Imports QSSSystem.GUI
Imports QSSSystem.GUI.Controls
Imports System.ComponentModel
Imports QSSSystem.QSSNetBase
Imports QSSSystem.QSSDataUtilities
Imports QSSSystem.ConstantsAndStructures
Imports HRxApplication
Imports QSSSystem.ConstantsAndStructures.StructureDataClasses
Imports QSSSystem.QSSNetBase.ExceptionHelpers
Imports QSSSystem.QSSNetBase.StringRoutines
Imports QSSSystem.QSSNetBase.DateRoutines
Imports QSSSystem.QSSNetBase.ColorRoutines

Public Class ucXPI410

    ''' <summary>
    ''' These tables back the Sort, Rollup and Detail drop-downs; LoadHardCodedDropDowns replaces
    ''' _dtRollUp and _dtDetail with clones of _dtSort.
    ''' </summary>
    Friend _dtSort As New DataTable("_dtSort")
    Friend _dtRollUp As New DataTable("_dtRollUp")
    Friend _dtDetail As New DataTable("_dtDetail")

    Private Sub ucBM0220_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
    End Sub

    Private Function LoadHardCodedDropDowns() As String
        With _dtSort
            .Columns.Add("Value")
            .Columns.Add("Description")

            ' The clones are taken after the columns are added but before any rows, so they share
            ' the Value/Description schema and start empty.
            _dtRollUp = _dtSort.Clone
            _dtDetail = _dtSort.Clone

            Dim dr As DataRow = Nothing
            dr = .NewRow
            dr.Item("Value") = "1" : dr.Item("Description") = "1 - Fund/Object/Program/SSN"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2" : dr.Item("Description") = "2 - Fund/Object/Program/Name"
            .Rows.Add(dr)
        End With
        With qcmbSort
            .DataSource = _dtSort
            .DisplayMember = "Description"
            .ValueMember = "Value" : .SelectedValue = "1"
        End With

        ' Rollup rows set only Value (0 to 4) and leave Description empty, which is why this combo
        ' displays Value.
        With _dtRollUp
            Dim dr As DataRow = Nothing
            dr = .NewRow
            dr.Item("Value") = "0"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "1"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "3"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "4"
            .Rows.Add(dr)
        End With

        With qcmbRollup
            .DataSource = _dtRollUp
            .DisplayMember = "Value"
            .ValueMember = "Value" : .SelectedValue = "0"
        End With


        With _dtDetail
            Dim dr As DataRow = Nothing
            dr = .NewRow
            dr.Item("Value") = "1" : dr.Item("Description") = "1 - Detail and Summary"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2" : dr.Item("Description") = "2 - Summary Only"
            .Rows.Add(dr)

        End With
        With qcmbDetailOption
            .DataSource = _dtDetail
            .DisplayMember = "Description"
            .ValueMember = "Value" : .SelectedValue = "1"
        End With

        ' The return value is always an empty string.
        Return ""

    End Function

    Private Function GetData() As String
        Dim sb = New StringBuilder(4000)
        With frmReport.XPI410
            ' The title fills a 30-wide field and the payroll ID a 4-wide one, then one character
            ' is added per drop-down. For example, sort 1, rollup 0 and detail 1 give 34
            ' characters followed by "101".
            sb.Append(CoreRoutines.GetFixedLengthString(.qtxtBxTitle.Text, 30, " "c, True))
            sb.Append(CoreRoutines.GetFixedLengthString(.txtPayrollID.Text, 4, " "c, True))
            sb.Append(.qcmbSort.SelectedValue.ToString)
            sb.Append(.qcmbRollup.SelectedValue.ToString)
            sb.Append(.qcmbDetailOption.SelectedValue.ToString)
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim Table As String = "00"

        ' PadLeft only widens, so a DI number longer than 3 characters stays as it is and shifts
        ' every later field.
        Dim DINo As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim Year As String = QSSClass.UserYear.PadLeft(4, "0"c)
        Dim Site As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim Program As String = "xpi410st.!pjsch.!pact         "
        Dim sData As String

        sData = frmReport.XPI410.GetData

        ' The header is 2 + 3 + 4 + 4 + 37 spaces + 30 for the program string, so GetData's output
        ' starts at character 81.
        msgSend = Table & DINo & Year & Site & Space(37) & Program & sData
    End Sub

    Public Sub ClearField()
        'clear all textboxes upon entering the page 
        modGlobal.ClearControls2(Me.Controls)
    End Sub

End Class
