' Collects the PAT100 report parameters from the report form's PAT100 control and packs them into
' a fixed-layout request string: a title and ten district values. Send is shared, so it never uses
' the calling instance. It builds a header from the current user's TELTANORClass values and then
' calls GetData on frmReport.PAT100. GetData reads that same control again through My.Forms.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Public Class ucPAT100
#Region "Form Members and Variables"
    Dim dtSelectOption As New DataTable("Select")
    Dim dtSummary As New DataTable("Summary")
#End Region

#Region "Form Event Handlers"

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Friend Sub ClearField()
        ' Initialize the data entry places
        qtxtBxRepTitle.Text = ""
        ' District fields are reset only when the report tree selection is pat100, which is the
        ' same condition under which the constructor builds the components.
        If frmReport.selTree = "pat100" Then
            UcMFDistrict1.ClearField()
        End If
    End Sub

    Dim dcCheckBox As New DataGridViewCheckBoxColumn

#End Region

#Region "Constructors and Destructors"

    ' Initialize the form and report class
    Public Sub New()
        'Initialize the form components
        If frmReport.selTree = "pat100" Then
            InitializeComponent()
        End If
    End Sub


#End Region

#Region "Public Functions"

    Public Shared Sub Send(ByRef msgSend As String)

        ' When the user values fit their pad widths, the header is 2 + 3 + 4 + 4 + 37 filler + 30
        ' transaction characters = 80 characters before the report data.
        Dim fli As String = "00"
        Dim dinoTemp As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim curyr As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim trans As String = "pat100st.!pjsch.!pact         "
        Dim filler As String = ""
        For i As Integer = 1 To 37
            filler &= " "
        Next
        Dim report As String = frmReport.PAT100.GetData()
        msgSend = fli & dinoTemp & curyr & site & filler & trans & report

    End Sub

#End Region

#Region "Private Functions"

    Private Function GetData() As String

        Dim report As New System.Text.StringBuilder(4000)
        Dim U As ucPAT100 = My.Forms.frmReport.PAT100
        report.Append(CoreRoutines.GetFixedLengthString(U.qtxtBxRepTitle.Text, 30, " "c, True))

        'Collect the values for District
        Dim MfDistrict(10) As String
        MfDistrict = U.UcMFDistrict1.GetValues(True)
        ' The 30-character title plus ten district fields requested at width 2 gives 50 characters
        ' of report data.
        For i As Integer = 0 To 9
            report.Append(CoreRoutines.GetFixedLengthString(MfDistrict(i).ToString, 2, " "c, True))
        Next


        Return report.ToString

    End Function
#End Region

End Class
