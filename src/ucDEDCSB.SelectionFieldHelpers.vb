' Keeps the report's selection-field controls and the stored selection values in step. A single
' handler for the text and check changes calls SaveSelectionFields, unless fields are being loaded
' or the Vol Ded code is being padded. Leaving the Vol Ded box pads the code and looks up its name
' in _VolDedsDictionary. DoDedSchedCheck sets _UsingDedScheds from PAY002 program-option records.
' The pay code button opens a master file selection form tied to frmReport.
Partial Public Class ucDEDCSB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Every member is a String, including the skip flags, so checkbox and currency values are held
    ''' as text.
    ''' </summary>
    Friend Structure SelFields_Struct

        Public VolDed As String
        Public PlanCode As String

        Public Code01 As String
        Public Code02 As String
        Public Code03 As String
        Public Code04 As String
        Public Code05 As String
        Public Code06 As String
        Public Code07 As String
        Public Code08 As String
        Public Code09 As String
        Public Code10 As String

        Public SkipIH As String
        Public SkipFreq As String
        Public EmployeeOpt As String
        Public EmployeeOld As String
        Public EmployeeNew As String
        Public EmployerOpt As String
        Public EmployerOld As String
        Public EmployerNew As String
        Public MinimumOpt As String
        Public MinimumOld As String
        Public MinimumNew As String
        Public MaximumOpt As String
        Public MaximumOld As String
        Public MaximumNew As String
        Public BalanceOpt As String
        Public BalanceOld As String
        Public BalanceNew As String
        Public LimitOpt As String
        Public LimitOld As String
        Public LimitNew As String
        Public SubjectOpt As String
        Public SubjectOld As String
        Public SubjectNew As String
        Public FreqSchedOpt As String
        Public FreqSchedOld As String
        Public FreqSchedNew As String
    End Structure

    ''' <summary>
    ''' Each blanked box raises TextChanged, so outside loading every assignment here triggers a
    ''' SaveSelectionFields call.
    ''' </summary>
    Private Sub ClearCurrencyValues()
        qcurBalanceNew.Text = ""
        qcurBalanceOld.Text = ""
        qcurEmployeeNew.Text = ""
        qcurEmployeeOld.Text = ""
        qcurEmployerNew.Text = ""
        qcurEmployerOld.Text = ""
        qcurMinimumNew.Text = ""
        qcurMinimumOld.Text = ""
        qcurMaximumNew.Text = ""
        qcurMaximumOld.Text = ""
        qcurLimitNew.Text = ""
        qcurLimitOld.Text = ""

    End Sub
    Private Sub qtxtVolDed_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles qtxtVolDed.Leave
        ResolveVolDedName()
    End Sub

    Private Sub ResolveVolDedName()
        Dim key As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever)
        If Trim(qtxtVolDed.Text) <> "" Then
            ' The flag makes SelectionFieldValueChanged ignore the TextChanged raised by padding,
            ' so padding alone does not save the fields.
            _ChangingVolDed = True
            ' For example, "7" becomes "0007", while a code of four or more characters is left
            ' unchanged.
            qtxtVolDed.Text = qtxtVolDed.Text.PadLeft(4, "0")
            _ChangingVolDed = False
            ' The name is cleared first, so a code with no match in the dictionary leaves the name
            ' blank.
            qtxtVolDedName.Text = ""
            For Each key In _VolDedsDictionary
                ' Compares the trimmed padded text with each VOL_DEDS No and stops at the first
                ' match.
                If qtxtVolDed.Text.ToString.Trim() = _
                CType(key.Value, TELTANORSystem.Databases.PERPAY.VOL_DEDS).No.ToString.Trim() Then
                    qtxtVolDedName.Text = CType(key.Value, TELTANORSystem.Databases.PERPAY.VOL_DEDS).Name
                    Exit For
                End If
            Next key
        End If
    End Sub
    Private Sub SelectionFieldValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles qtxtVolDed.TextChanged, _
    qtxtCode01.TextChanged, _
    qtxtCode02.TextChanged, _
    qtxtCode03.TextChanged, _
    qtxtCode04.TextChanged, _
    qtxtCode05.TextChanged, _
    qtxtCode06.TextChanged, _
    qtxtCode07.TextChanged, _
    qtxtCode08.TextChanged, _
    qtxtCode09.TextChanged, _
    qtxtCode10.TextChanged, _
    qcurBalanceNew.TextChanged, _
    qcurBalanceOld.TextChanged, _
    qcurEmployeeNew.TextChanged, _
    qcurEmployeeOld.TextChanged, _
    qcurEmployerNew.TextChanged, _
    qcurEmployerOld.TextChanged, _
    qcurLimitNew.TextChanged, _
    qcurLimitOld.TextChanged, _
    qcurMaximumNew.TextChanged, _
    qcurMaximumOld.TextChanged, _
    qcurMinimumNew.TextChanged, _
    qcurMinimumOld.TextChanged, _
    qcboBalanceOpt.TextChanged, _
    qcboEmployeeOpt.TextChanged, _
    qcboEmployerOpt.TextChanged, _
    qcboLimitOpt.TextChanged, _
    qcboMaximumOpt.TextChanged, _
    qcboMinimumOpt.TextChanged, _
    qchkSkipFreq.CheckStateChanged, _
    qchkSkipIH.CheckStateChanged, _
    qcboFreqSchedOpt.TextChanged, _
    qtxtFreqSchedNew.TextChanged, _
    qtxtFreqSchedOld.TextChanged, _
    qtxtSubjectNew.TextChanged, _
    qtxtSubjectOld.TextChanged, _
    qtxtPlanCode.TextChanged

        ' Set only while ResolveVolDedName pads the code.
        If _ChangingVolDed Then
            Exit Sub
        End If

        ' During loading nothing is saved. Only a Vol Ded change is acted on, so its name follows
        ' the loaded code.
        If Not booLoadingFields Then
            SaveSelectionFields()
        Else
            '--
            '-- Only resolve the Volunt Ded when loading fields
            '--
            If sender Is qtxtVolDed Then
                Call ResolveVolDedName()
            End If
        End If
    End Sub

    Private Sub DoDedSchedCheck()
        Dim SelRecord As TELTANORSystem.Databases.PERPAY.PROG_OPTION

        Try
            ' Reads the PAY002 option record for DI "00". A missing record turns deduction
            ' schedules off.
            SelRecord = GetProgamOptionRecord(_MySocketProxy, "00", "PAY002")
            If IsNothing(SelRecord) = True Then
                _UsingDedScheds = False
                Exit Sub
            End If

            ' Mid is 1-based, so this tests the sixth character of ParmData. "Y" turns schedules
            ' on, "B" defers to the user's own DI record, and any other value turns them off.
            Select Case Mid(SelRecord.ParmData.ToString, 6, 1)
                Case "Y"
                    _UsingDedScheds = True
                Case "B"
                    ' The user's DI number is padded to two digits, so "3" becomes "03" before the
                    ' second lookup.
                    SelRecord = GetProgamOptionRecord(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"), "PAY002")
                    If IsNothing(SelRecord) = True Then
                        _UsingDedScheds = False
                        Exit Sub
                    End If
                    If Mid(SelRecord.ParmData.ToString, 6, 1) = "Y" Then
                        _UsingDedScheds = True
                        Exit Sub
                    Else
                        _UsingDedScheds = False
                    End If
                Case Else
                    _UsingDedScheds = False
            End Select
        Catch ex As Exception
            ' Any failure during either lookup leaves deduction schedules turned off.
            _UsingDedScheds = False
        End Try

    End Sub

    Private Sub qbttnPayCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        'Sets the mf selection form parameter field based on Report Type

        Dim ls_review As String
        Dim frm_MasterFileSelect As frmMasterFileSelect

        ' Substring throws when selTree is shorter than six characters, and that exception is not
        ' caught here.
        ls_review = frmReport.selTree.Substring(0, 6)

        frm_MasterFileSelect = New frmMasterFileSelect(ls_review, "pay code", "")
        frm_MasterFileSelect._frmReport = frmReport
        ' Show opens the form modelessly, so this handler returns at once. The new form works
        ' through the frmReport reference assigned above.
        frm_MasterFileSelect.Show()

    End Sub

End Class
