Option Strict Off
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "Populate helpers"
    ''' <summary>
    ''' Copies the codes typed in the caller's boxes prefix &amp; first to prefix &amp; (first + count - 1)
    ''' into slots 0 to count - 1, then hides the slot lists from count on. Boxes are found by name
    ''' anywhere on the caller, also inside group boxes and tabs.
    ''' </summary>
    Private Sub ReadEntries(ByVal caller As Control, ByVal prefix As String, ByVal count As Integer, Optional ByVal first As Integer = 1)
        For index As Integer = 0 To count - 1
            Dim found() As Control = caller.Controls.Find(prefix & (index + first).ToString, True)
            If found.Length > 0 Then
                arrayEntryValue(index) = found(0).Text
            End If
        Next
        HideListBoxesCount(count)
    End Sub

    ''' <summary>
    ''' Adds one "code - name" line to qlstBxFrom, the code padded to width, and moves it to the
    ''' selected side once for every slot whose typed code matches the trimmed code.
    ''' </summary>
    Private Sub ListEntry(ByVal strCode As String, ByVal strName As String, ByVal width As Integer)
        Dim strItem As String = strCode.PadRight(width, " "c) & " - " & strName
        qlstBxFrom.Items.Add(strItem)
        For index As Integer = 0 To 19
            If arrayEntryValue(index).ToString.Trim = strCode.Trim Then
                arrayEntryFound(index) = True
                AddTo(strItem)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Asks the back end for a master file the start did not load for this program, then waits until
    ''' the start's master-file handler has put it into its global dictionary. The handler always
    ''' assigns a new dictionary, also when the file has no records.
    ''' </summary>
    Private Sub RequestMasterFile(ByVal strName As String, ByVal getDictionary As Func(Of Dictionary(Of String, IMasterfileRetriever)))
        Dim dctBefore As Dictionary(Of String, IMasterfileRetriever) = getDictionary()
        QSSXDSProxy.ADDMF(strName, " ")
        QSSXDSProxy.GetRequestedMF()
        Do While getDictionary() Is dctBefore
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub
#End Region

#Region "Populate Methods"
    ''' <summary>
    ''' Pay schedules (six characters) from the start's pay schedule table; schedules are not kept
    ''' per district.
    ''' </summary>
    Private Sub PopulatePaySched()
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCPaySchedules, "qtbCode", _UCPaySchedules.Count)
            Case "pta200"
                ReadEntries(_frmReport.PTA200, "qtxtPaySched", 12)
            Case "prtsub"
                If strMFType = "pay schedule2" Then
                    arrayEntryValue(0) = _frmReport.PRTSUB.qtxtPaySchedule.Text
                    HideListBoxes1()
                Else
                    ReadEntries(_frmReport.PRTSUB, "qtxtPaySched", 12)
                End If
            Case "aca100"
                ReadEntries(_frmReport.ACA100, "qtxtPaySched", 12)
            Case "ded620"
                ReadEntries(frmReport.DED620, "qtxtPaySched", 5)
            Case "paf300"
                ReadEntries(_frmReport.PAF300, "qtxtPaySched", 10)
            Case "paf305"
                ReadEntries(_frmReport.PAF305, "qtxtPaySched", 10)
            Case "bm0900"
                ReadEntries(_frmReport.BM0900, "qtxtPaySched", 5)
            Case "pcn300"
                ReadEntries(_frmReport.PCN300, "qtxtPaySched", 20)
        End Select

        ' The start loads schedules for a few programs only; otherwise they are read here.
        If _PayScheduleDataTable.Columns.Count = 0 Then GetPayScheduleRecords(_MySocketProxy)

        For Each row As DataRow In _PayScheduleDataTable.Rows
            ' The blank row some programs add for their combo boxes is not a schedule.
            If row.Item("KeyCol").ToString.Trim <> "" Then
                ListEntry(row.Item("KeyCol").ToString, row.Item("Description").ToString, 6)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Statutory deduction profiles (six characters) of the caller's district.
    ''' </summary>
    Private Sub PopulateStaDed()
        Dim Dist As String = TELTANORClass.UserDiNo
        HidePlanCodes()

        Select Case strCallingForm
            Case "prtsub"
                If strMFType = "Sta Ded2" Then
                    arrayEntryValue(0) = _frmReport.PRTSUB.qtxtStaDedProfile.Text
                    HideListBoxes1()
                Else
                    ReadEntries(_frmReport.PRTSUB, "qtxtStaDed", 12)
                End If
                Dist = _frmReport.PRTSUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "aca100"
                ReadEntries(_frmReport.ACA100, "qtxtStaDed", 12)
                Dist = _frmReport.ACA100.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "pay9sb"
                ReadEntries(_frmReport.PAY9SB, "qtxtStaDed", 1)
        End Select

        If _StatutoryDedProfileDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_STA_DED_PROFLE", Function() _StatutoryDedProfileDictionary)
        End If

        ' The profile record is read late-bound: Dist, Code and Name.
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _StatutoryDedProfileDictionary
            Dim objProfile As Object = kvp.Value
            If CStr(objProfile.Dist) = Dist AndAlso CStr(objProfile.Code).Trim <> "" Then
                ListEntry(CStr(objProfile.Code), CStr(objProfile.Name), 6)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' The account fields of the user's district, in their order in the district record, shown as
    ''' "mnemonic=field id". The two-character mnemonic is the code handed back.
    ''' </summary>
    Private Sub PopulateField()
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCAccountField, "qtxtField", _UCAccountField.Count)
            Case "pyrept"
                ReadEntries(_frmReport.PYREPT, "qtxtSort", 16)
        End Select

        If _booDistrictFound Then
            For index As Integer = 0 To CurrentDistRecord.AcNoFields - 1
                Dim strFieldId As String = CurrentDistRecord.AcFieldId(index).Trim
                Dim strMnemonic As String = ""
                If strFieldId <> "" Then
                    If dctMFieldMaster.ContainsKey(strFieldId) Then
                        strMnemonic = CType(dctMFieldMaster(strFieldId), TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER).FieldMnemonic.Trim
                    End If
                    Dim strItem As String = strMnemonic.PadRight(2, " "c) & "=" & strFieldId
                    qlstBxFrom.Items.Add(strItem)
                    For intSlot As Integer = 0 To 19
                        If strMnemonic <> "" AndAlso arrayEntryValue(intSlot).ToString.Trim = strMnemonic Then
                            arrayEntryFound(intSlot) = True
                            AddTo(strItem)
                        End If
                    Next
                End If
            Next
        End If

        FillTo()
    End Sub

    ''' <summary>
    ''' Employee types (two characters) of the caller's district.
    ''' </summary>
    Private Sub PopulateEmpType()
        Dim Dist As String = TELTANORClass.UserDiNo
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCEmpType, "qtbCode", _UCEmpType.Count)
            Case "prtsub"
                ReadEntries(_frmReport.PRTSUB, "qtxtEmpType", 15)
                Dist = _frmReport.PRTSUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "aca100"
                ReadEntries(_frmReport.ACA100, "qtxtEmpType", 15)
                Dist = _frmReport.ACA100.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
        End Select

        If _EmpTypeDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_EMP_TYPE", Function() _EmpTypeDictionary)
        End If

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _EmpTypeDictionary
            With DirectCast(kvp.Value, M_EMP_TYPE)
                If .Dist = Dist AndAlso .Code.Trim <> "" Then
                    ListEntry(.Code, .Name, 2)
                End If
            End With
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Control groups (four characters) of the caller's district.
    ''' </summary>
    Private Sub PopulateCtrlGp()
        Dim Dist As String = TELTANORClass.UserDiNo
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCControlGroup, "qtbCode", _UCControlGroup.Count)
            Case "prtsub"
                ReadEntries(_frmReport.PRTSUB, "qtxtControlGroup", 12)
                Dist = _frmReport.PRTSUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "peclml"
                arrayEntryValue(0) = _frmReport.PECLML.qtxtControlGroup.Text
                HideListBoxes1()
            Case "paysub"
                ReadEntries(frmReport.PAYSUB1, "qtxtBoxCtrlGrp", 5)
            Case "pay500"
                ReadEntries(frmReport.PAY500, "qtxtBoxCtrlGrp", 5)
            Case "payshc"
                ReadEntries(frmReport.PAYSHC, "qtxtBoxCtrlGrp", 5)
            Case "bensub"
                ReadEntries(frmReport.BENSUB, "qtxtBoxCtrlGrp", 5)
            Case "pay833"
                ReadEntries(frmReport.PAY833, "qtxtCtrlGrp", 10)
                Dist = frmReport.PAY833.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "bm0900"
                ReadEntries(_frmReport.BM0900, "qtxtControlGroup", 5)
            Case "pcn510"
                ReadEntries(_frmReport.PCN510, "qtxtCtrlGrp", 10)
            Case "pcn610"
                ReadEntries(_frmReport.PCN610, "qtxtCtrlGrp", 10)
            Case "pcn900"
                ReadEntries(_frmReport.PCN900, "qtxtCtrlGrp", 10)
        End Select

        If _CtrlGpDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_CONTROL_GROUP", Function() _CtrlGpDictionary)
        End If

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _CtrlGpDictionary
            With DirectCast(kvp.Value, M_CONTROL_GROUP)
                If .McgDiNo = Dist AndAlso .McgGroup.Trim <> "" Then
                    ListEntry(.McgGroup, .McgName, 4)
                End If
            End With
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Pay locations (four characters) from the start's pay location table, which holds the user's
    ''' district only.
    ''' </summary>
    Private Sub PopulatePayLocation()
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCWorkLocation, "qtbCode", _UCWorkLocation.Count)
            Case "paysub"
                ReadEntries(frmReport.PAYSUB1, "qtxtBoxPayLocation", 5)
            Case "pay500"
                ReadEntries(frmReport.PAY500, "qtxtBoxPayLocation", 5)
            Case "payshc"
                ReadEntries(frmReport.PAYSHC, "qtxtBoxPayLocation", 5)
            Case "bensub"
                ReadEntries(frmReport.BENSUB, "qtxtBoxPayLocation", 5)
            Case "pay830"
                ReadEntries(frmReport.PAY830, "qtxtPayLocation", 5)
            Case "pay833"
                ReadEntries(frmReport.PAY833, "qtxtPayLocation", 10)
            Case "ded620"
                ReadEntries(frmReport.DED620, "qtxtPayLocation", 1)
            Case "bm0900"
                ReadEntries(_frmReport.BM0900, "qtxtPayLocation", 5)
        End Select

        For Each row As DataRow In _PayLocationDataTable.Rows
            ListEntry(row.Item("KeyCol").ToString, row.Item("Description").ToString, 4)
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Retirement systems (two characters) of the caller's district.
    ''' </summary>
    Private Sub PopulateRetSystem()
        Dim Dist As String = TELTANORClass.UserDiNo
        HidePlanCodes()

        Select Case strCallingForm
            Case "prtsub"
                ReadEntries(_frmReport.PRTSUB, "qtxtRetSys", 15)
                Dist = _frmReport.PRTSUB.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
            Case "paysub"
                ReadEntries(frmReport.PAYSUB1, "qtxtBoxRet", 5)
            Case "pay500"
                ReadEntries(frmReport.PAY500, "qtxtBoxRet", 5)
            Case "payshc"
                ReadEntries(frmReport.PAYSHC, "qtxtBoxRet", 5)
            Case "bensub"
                ReadEntries(frmReport.BENSUB, "qtxtBoxRet", 5)
        End Select

        If _RetSystemDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_RET_SYSTEM", Function() _RetSystemDictionary)
        End If

        ' The retirement system record is read late-bound: Dist, Code and Name.
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _RetSystemDictionary
            Dim objRetSystem As Object = kvp.Value
            If CStr(objRetSystem.Dist) = Dist AndAlso CStr(objRetSystem.Code).Trim <> "" Then
                ListEntry(CStr(objRetSystem.Code), CStr(objRetSystem.Name), 2)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Comment types (two characters) of the user's district.
    ''' </summary>
    Private Sub PopulateCmnType()
        HidePlanCodes()

        Select Case strCallingForm
            Case "paysub"
                ReadEntries(frmReport.PAYSUB1, "qtxtBxCmtType", 10)
        End Select

        If _CmnTypeDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_COMMENT_TYPE", Function() _CmnTypeDictionary)
        End If

        ' The comment type record is read late-bound: Dist, Code and Name.
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _CmnTypeDictionary
            Dim objCmnType As Object = kvp.Value
            If CStr(objCmnType.Dist) = TELTANORClass.UserDiNo AndAlso CStr(objCmnType.Code).Trim <> "" Then
                ListEntry(CStr(objCmnType.Code), CStr(objCmnType.Name), 2)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Leave groups (two characters) of the user's district.
    ''' </summary>
    Private Sub PopulateLeaveGroup()
        Dim Dist As String = TELTANORClass.UserDiNo
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCLeaveGroup, "qtbCode", _UCLeaveGroup.Count)
            Case "abt990"
                ReadEntries(_frmReport.ABT990, "qtxtLeaveGrp", 1)
            Case "abt930"
                ReadEntries(_frmReport.ABT930, "qtxtLeaveGrp", 20)
            Case "abt500"
                ReadEntries(_frmReport.ABT500, "qtxtLeaveGrp", 20)
            Case "abt400"
                ReadEntries(frmReport.UcABT4001, "qtxtBx", 20, 0)
            Case "abt920"
                ReadEntries(frmReport.ABT920, "qtxtBx", 20, 0)
            Case "abt600"
                ReadEntries(frmReport.ABT600, "qtxtLeaveGrp", 10)
            Case "abt650"
                ReadEntries(frmReport.ABT650, "qtxtLeaveGrp", 10)
            Case "pay833"
                ReadEntries(frmReport.PAY833, "qtxtLG", 10)
                Dist = frmReport.PAY833.qcmbDistrict.SelectedItem.ToString.Substring(0, 2)
        End Select

        If _LvCodeDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_ABT_LV_GROUP", Function() _LvCodeDictionary)
        End If

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _LvCodeDictionary
            With DirectCast(kvp.Value, M_ABT_LV_GROUP)
                If .LvgDiNo = Dist AndAlso .LvgCode.Trim <> "" Then
                    ListEntry(.LvgCode, .LvgName, 2)
                End If
            End With
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Dependent codes (two characters) of the user's district.
    ''' </summary>
    Private Sub PopulateDependentCode()
        HidePlanCodes()

        Select Case strCallingForm
            Case "bm0220"
                ReadEntries(frmReport.BM0220, "qtxtDependentCode", 10)
        End Select

        If _DependentCodeDictionary.Count = 0 Then
            RequestMasterFile("BENMGT.M_DEPENDENT_CODE", Function() _DependentCodeDictionary)
        End If

        ' The dependent code record is read late-bound: BdcDist, BdcCode and BdcName.
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _DependentCodeDictionary
            Dim objDependent As Object = kvp.Value
            If CStr(objDependent.BdcDist) = TELTANORClass.UserDiNo AndAlso CStr(objDependent.BdcCode).Trim <> "" Then
                ListEntry(CStr(objDependent.BdcCode), CStr(objDependent.BdcName), 2)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Voluntary deductions (four characters). The deduction record carries no district, so every
    ''' deduction the start loaded is listed.
    ''' </summary>
    Private Sub PopulateVolDed()
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCVolDed, "qtbCode", _UCVolDed.Count)
            Case "payuil"
                ReadEntries(_frmReport.PAYUIL, "qtxtDeduction", 8)
            Case "ded620"
                If strMFType = "deduction range" Then
                    ' From goes to the first slot and To to the second.
                    arrayEntryValue(0) = frmReport.DED620.qtxtDeductionsFrom.Text
                    arrayEntryValue(1) = frmReport.DED620.qtxtDeductionsTo.Text
                    HideListBoxes2()
                Else
                    ReadEntries(frmReport.DED620, "qtxtDeduction", 20)
                End If
            Case "bm0900"
                ReadEntries(_frmReport.BM0900, "qtxtDeduction", 20)
        End Select

        If _VolDedsDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.VOL_DEDS", Function() _VolDedsDictionary)
        End If

        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _VolDedsDictionary
            With DirectCast(kvp.Value, VOL_DEDS)
                If .No.Trim <> "" Then
                    ListEntry(.No, .Name, 4)
                End If
            End With
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' PAF action codes (four characters) of the user's district.
    ''' </summary>
    Private Sub PopulatePAFActionCode()
        HidePlanCodes()

        Select Case strCallingForm
            Case "paf100"
                ReadEntries(_frmReport.PAF100, "qtxtPAF", 5)
        End Select

        If _PAFActionDictionary.Count = 0 Then
            RequestMasterFile("PERPAY.M_PAF_CODES", Function() _PAFActionDictionary)
        End If

        ' The PAF code record is read late-bound: Dist, Code and Name.
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _PAFActionDictionary
            Dim objPAFCode As Object = kvp.Value
            If CStr(objPAFCode.Dist) = TELTANORClass.UserDiNo AndAlso CStr(objPAFCode.Code).Trim <> "" Then
                ListEntry(CStr(objPAFCode.Code), CStr(objPAFCode.Name), 4)
            End If
        Next

        FillTo()
    End Sub

    ''' <summary>
    ''' Job codes (six characters) of the user's district, from the job codes the start read.
    ''' </summary>
    Private Sub PopulateJobCode()
        HidePlanCodes()

        Select Case strCallingForm
            Case "user control"
                ReadEntries(_UCJobCode, "qtbCode", _UCJobCode.Count)
            Case "sen200"
                If strMFType = "job code to" Then
                    ReadEntries(_frmReport.SEN200, "qtxtJobCodeTo", 10)
                Else
                    ReadEntries(_frmReport.SEN200, "qtxtJobCodeFrom", 10)
                End If
                ' From and To codes pair up by position, so each slot holds one item and Add
                ' places a code into the slot selected.
                AddItem10()
                qlstBxFrom.SelectionMode = SelectionMode.One
            Case "paf305"
                ReadEntries(_frmReport.PAF305, "qtxtJobCode", 10)
        End Select

        ' The start reads job codes for a few programs only; otherwise they are read once here.
        If Not gbooReadJobCode Then
            GetJobCodeRecords(_MySocketProxy, TELTANORClass.UserDiNo, "")
        End If

        ' An empty reply leaves one blank element in _JobCodes.
        If _JobCodes IsNot Nothing Then
            For Each objJobCode As M_JOB_CODE In _JobCodes
                If objJobCode IsNot Nothing AndAlso objJobCode.Dist.PadLeft(2, "0"c) = TELTANORClass.UserDiNo AndAlso objJobCode.Code.Trim <> "" Then
                    If strCallingForm = "sen200" Then
                        Dim strItem As String = objJobCode.Code.PadRight(6, " "c) & " - " & objJobCode.Name
                        qlstBxFrom.Items.Add(strItem)
                        For index As Integer = 0 To 9
                            If arrayEntryValue(index).ToString.Trim = objJobCode.Code.Trim Then
                                arrayEntryFound(index) = True
                                AddToPlan(strItem, index)
                            End If
                        Next
                    Else
                        ListEntry(objJobCode.Code, objJobCode.Name, 6)
                    End If
                End If
            Next
        End If

        If strCallingForm = "sen200" Then
            FillToPos()
        Else
            FillTo()
        End If
    End Sub
#End Region

End Class
