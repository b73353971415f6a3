' Provides the PAT200 report parameter control, which turns a title, ten work location values and
' a sort choice into a fixed-layout request string. On load, a four-row Key/Description table is
' built and bound to the sort combo. The selected Key becomes the last character of the request.
' Send is shared and builds the same 80-character header layout as PAT100, differing only in the
' transaction name, then appends GetData taken from frmReport.PAT200. ClearField restores the
' title, the work location fields and the default sort.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports System.ComponentModel
Public Class ucPAT200

#Region " Form Members and Variables "
    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' The sort table lives inside the drop-down DataSet and serves as the data source for
    ''' qcmbSort, and its Key values are what GetData sends.
    ''' </summary>
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Totals")
#End Region

#Region "Form Event Handlers"

#Region "User Control Events"

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
    End Sub

#End Region

#Region "Drop Down List Events"

#End Region

#End Region

#Region "Private Functions"

    ' Populates hard coded dropdown lists
    Private Sub LoadHardCodedDropDowns()
        Dim row As DataRow

        'Population hard coded table contents for sorts
        With _dtSort
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            ' The keys are the single characters 1 through 4, so the sort code takes exactly one
            ' character at the end of the request.
            row = .NewRow()
            row("Key") = "1"
            row("Description") = "Employee"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "2"
            row("Description") = "Site/Employee"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "3"
            row("Description") = "Assignment Code"
            .Rows.Add(row)

            row = .NewRow()
            row("Key") = "4"
            row("Description") = "Site/Assignment Code"
            .Rows.Add(row)

        End With

        With Me.qcmbSort
            .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"

            'Select first item in list as default
            Try
                ' Any exception raised while selecting the first row is swallowed, which leaves
                ' the combo without a default selection.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try


        End With

    End Sub

#End Region

#Region "Private Member Functions"

    ''' <summary>
    ''' Reset the data entry objects to their defaults
    ''' </summary>
    ''' <remarks>
    ''' All objects on the form that are considered defaultable should be handled within this method as needed.
    ''' </remarks>
    Friend Sub ClearField()
        ' Initialize the data entry places
        qtxtBxRepTitle.Text = ""
        ' Key 1 is Employee, the first table row, so this matches the default chosen at load.
        qcmbSort.SelectedValue = "1"
        UcMFWorkLocation1.ClearField()

    End Sub

#End Region

#Region "Constructors and Destructors"

    ' Initialize the form and report class
    Public Sub New()

        'Initialize the form components
        InitializeComponent()
    End Sub

#End Region

#Region "Public Functions"

    Public Shared Sub Send(ByRef msgSend As String)
        Dim fli As String = "00"
        Dim dinoTemp As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim curyr As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)

        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim trans As String = "pat200st.!pjsch.!pact         "
        Dim filler As String = ""
        For i As Integer = 1 To 37
            filler &= " "
        Next
        Dim report As String = frmReport.PAT200.GetData()
        msgSend = fli & dinoTemp & curyr & site & filler & trans & report

    End Sub

#End Region

#Region "Private Functions"

    Private Function GetData() As String

        Dim report As New System.Text.StringBuilder(4000)
        Dim U As ucPAT200 = My.Forms.frmReport.PAT200
        report.Append(CoreRoutines.GetFixedLengthString(U.qtxtBxRepTitle.Text, 30, " "c, True))

        'Collect the values for work location
        Dim workLocation(10) As String
        workLocation = U.UcMFWorkLocation1.GetValues(True)
        ' Each of the ten work location values is requested at width 4, so the 30-character title,
        ' 40 location characters and 1 sort character give 71 characters of report data.
        For i As Integer = 0 To 9
            report.Append(CoreRoutines.GetFixedLengthString(workLocation(i).ToString, 4, " "c, True))
        Next

        ' Because ValueMember is Key, SelectedValue holds the key string, for example 3 for
        ' Assignment Code, and this line relies on a selection being present.
        report.Append(U.qcmbSort.SelectedValue.ToString)
        Return report.ToString

    End Function

#End Region

End Class
