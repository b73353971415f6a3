' Sets up the deduction-schedule control when it loads. It runs DoDedSchedCheck, resets the option
' combos to their first entry, disables the matching old-value inputs, clears currency values and
' starts at selection number 1. Plan code is editable only when the PDMODE security setting starts
' with "P". The district combo is enabled and filled only when the report tree selection is
' "dedcsbsd"; otherwise it shows the user's own district.
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase
Imports QSSSystem.Databases.PERPAY

Partial Public Class ucDEDCSB
    Inherits System.Windows.Forms.UserControl

    Public ReadOnly Property DistrictSelection As Boolean
        Get
            Return _DistrictSelection
        End Get
    End Property

    ''' <summary>
    ''' Writes "No - Name" into arrayDisName from index 0 for each district whose number converts to
    ''' more than zero. It sorts the array and then adds the filled slots. CInt throws if a district
    ''' number is not numeric.
    ''' </summary>
    Private Sub PopulateDistricts()
        Dim incrementer As Integer
        Dim strDisNo As String
        Dim strDisName As String
        Dim districtItem As KeyValuePair(Of String, IMasterfileRetriever)
        incrementer = 0
        For Each districtItem In EntryPoint._DistrictDictionary
            strDisNo = CType(districtItem.Value, DISTRICT).No
            strDisName = CType(districtItem.Value, DISTRICT).Name
            If CInt(strDisNo) > 0 Then
                arrayDisName(incrementer) = strDisNo & " - " & strDisName
                incrementer = incrementer + 1
            End If
        Next districtItem
        ' The sort compares strings, so "10 - X" comes before "2 - Y". Unfilled Nothing slots sort
        ' to the front, which is why the loop below skips them.
        Array.Sort(arrayDisName)

        For incrementer = 0 To arrayDisName.Length - 1
            If Not arrayDisName(incrementer) Is Nothing Then
                qcboDistrict.Items.Add(arrayDisName(incrementer))
            End If
        Next
    End Sub

    Private Sub ucDEDCSB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DoDedSchedCheck()

        qbttnPayCode.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qcboRunOption.SelectedIndex = 0
        qchkSkipIH.Checked = False
        qchkSkipFreq.Checked = False
        qcboEmployeeOpt.SelectedIndex = 0
        qcurEmployeeOld.Enabled = False
        qcboEmployerOpt.SelectedIndex = 0
        qcurEmployerOld.Enabled = False
        qcboMinimumOpt.SelectedIndex = 0
        qcurMinimumOld.Enabled = False
        qcboMaximumOpt.SelectedIndex = 0
        qcurMaximumOld.Enabled = False
        qcboBalanceOpt.SelectedIndex = 0
        qcurBalanceOld.Enabled = False
        qcboLimitOpt.SelectedIndex = 0
        qcurLimitOld.Enabled = False
        qcboSubjectOpt.SelectedIndex = 0
        qtxtSubjectOld.Enabled = False
        qcboFreqSchedOpt.SelectedIndex = 0
        qtxtFreqSchedOld.Enabled = False

        ClearCurrencyValues()

        qtxtSelectionNo.Text = "1"
        grpSelection.Text = "Selection Number " & qtxtSelectionNo.Text

        If EntryPoint._SecuritySettings.Item("PDMODE").StartsWith("P") Then
            qtxtPlanCode.Enabled = True
            qtxtPlanCode.BackColor = Color.White
        Else
            qtxtPlanCode.Enabled = False
            qtxtPlanCode.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If

        If LCase(frmReport.selTree.ToString()) = "dedcsbsd" Then
            _DistrictSelection = True
            qcboDistrict.Enabled = True
            PopulateDistricts()
            ' FindString selects the first item that begins with the user's district number. The
            ' result is -1 when no item matches, and intDefaultDistrict stores that index.
            qcboDistrict.SelectedIndex = qcboDistrict.FindString(QSSClass.UserDiNo)
            intDefaultDistrict = qcboDistrict.SelectedIndex
        Else
            _DistrictSelection = False
            qcboDistrict.Enabled = False
            qcboDistrict.Text = QSSClass.UserDiNo & " - " & QSSClass.UserDiName
        End If

        If _UsingDedScheds Then
            lblFreqSched.Text = "Deduction Schedule: "
        Else
            lblFreqSched.Text = "Frequency: "
        End If
        ' This flag is set only after all the defaults above have been applied.
        booScreenLoaded = True
    End Sub
End Class
