' Collects report parameters from this control into one fixed-width message, and lets the user
' fill the contract type, pay code and control group boxes from a master file lookup. GetData
' reads each input by its control name and fits it to a set width. Send puts a header and routing
' string in front of that text. Each lookup button copies its ten boxes into an array, records the
' group in _LookupType and opens frmMasterFileSelect2. The ReturnData event then writes the
' returned array back into the group _LookupType names. ClearField resets the same controls.
Imports RalviDor.modGlobal

Imports QSSSystem.GUI.Controls

Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Imports QSSSystem.QSSNetBase

Public Class ucPCN900EG

    Friend retrieve As String = ""
    ''' <summary>
    ''' Set to "CT", "PC" or "CG" by a lookup button before the lookup form opens. ReturnData uses
    ''' it to choose the target boxes, and matches no case while it is still empty.
    ''' </summary>
    Private _LookupType As String = ""


#Region " Load Handler "
    Private Sub ucPCN900EG_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        qbtnContractType.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnControlGroup.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub
#End Region

#Region "Get Control Data to Send"
    ''' <summary>
    ''' Builds the body in a fixed order of widths: title 30, year 2, run 1, ten contract types at 2
    ''' each, ten pay codes at 2, ten control groups at 4 and five SSNs at 9, which is 158
    ''' characters when each field comes back at its width. The receiver reads fields by position,
    ''' so the order and widths must not change on one side only.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)

        With sb
            .Append(CoreRoutines.GetFixedLengthString(qtxtReportTitle.Text, 30, " "c, True))
            ' Only the first two characters of the year are sent; for example, "2024" becomes
            ' "20".
            .Append(CoreRoutines.GetFixedLengthString(CStr(Strings.Left(qtxtYear.Text, 2)), 2, " "c, True))
            ' Only the first character of the combo text is sent as the run value.
            .Append(CoreRoutines.GetFixedLengthString(CStr(Strings.Left(qcboRun.Text, 1)), 1, " "c, True))

            'contract type
            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtContType" & i.ToString
                ' The name lookup in Me.Controls searches direct children only and returns Nothing
                ' when no match exists, so .Text would then throw. Every numbered box must sit
                ' directly on this control.
                Dim qtxtContType As QSSTextBox = Me.Controls(qryControls)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtContType.Text, 2), 2, " "c, True))
            Next

            'paycode
            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtPayCode" & i.ToString
                Dim qtxtPayCode As QSSTextBox = Me.Controls(qryControls)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtPayCode.Text, 2), 2, " "c, True))
            Next

            'Control Group
            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtCtrlGrp" & i.ToString
                Dim qtxtCtrlGrp As QSSTextBox = Me.Controls(qryControls)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtCtrlGrp.Text, 4), 4, " "c, True))
            Next

            ' The SSN boxes run from 1 to 5, not 10, and each sends up to nine characters of the
            ' masked text.
            For i As Integer = 1 To 5
                Dim qryControls As String = "mskSSN" & i.ToString
                Dim mskSSN As System.Windows.Forms.MaskedTextBox = Me.Controls(qryControls)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(mskSSN.Text, 9), 9, " "c, True))
            Next
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Shared, so it cannot use Me. It fills msgSend through the ByRef argument instead of
    ''' returning a value.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim StartChar As String = "00"
        ' PadLeft only lengthens a value. A DiNo or site longer than its width is kept whole,
        ' which shifts every later field in the message.
        Dim Header As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim FullYear As String = modGlobal.getFullYear(QSSClass.UserYear)
        Dim Site As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim RoutingID As String = "pcn900egst.!pjsch.!pact       "
        Dim UnUsed As String = ""
        ' Builds the 37 blank characters that sit between the site and the routing string.
        For i As Integer = 1 To 37
            UnUsed += " "
        Next
        ' Reads the PCN900EG instance held by frmReport, not any other instance of this control.
        Dim MsgBody As String = frmReport.PCN900EG.GetData()
        msgSend = StartChar & Header & FullYear & Site & UnUsed & RoutingID & MsgBody
    End Sub

#End Region

    Public Sub ClearField()
        qtxtReportTitle.Clear()
        qtxtYear.Clear()
        ' Index 0 needs at least one item in the combo, otherwise setting it throws.
        qcboRun.SelectedIndex = 0

        'contract type
        For i As Integer = 1 To 10
            Dim qryControls As String = "qtxtContType" & i.ToString
            Dim qtxtContType As QSSTextBox = Me.Controls(qryControls)
            qtxtContType.Clear()
        Next

        'paycode
        For i As Integer = 1 To 10
            Dim qryControls As String = "qtxtPayCode" & i.ToString
            Dim qtxtPayCode As QSSTextBox = Me.Controls(qryControls)
            qtxtPayCode.Clear()
        Next

        'Control Group
        For i As Integer = 1 To 10
            Dim qryControls As String = "qtxtCtrlGrp" & i.ToString
            Dim qtxtCtrlGrp As QSSTextBox = Me.Controls(qryControls)
            qtxtCtrlGrp.Clear()
        Next

        For i As Integer = 1 To 5
            Dim qryControls As String = "mskSSN" & i.ToString
            Dim mskSSN As System.Windows.Forms.MaskedTextBox = Me.Controls(qryControls)
            mskSSN.Clear()
        Next
    End Sub

#Region " qbttnControlGroup Click Handler "
    Private Sub qbttnControlGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnControlGroup.Click
        Try
            ' Ten slots, indexed 0 to 9, hold the current box values so the lookup can start from
            ' them.
            Dim holdValues(9) As String
            Dim arrayIndex As Integer = 0

            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtCtrlGrp" & i.ToString
                Dim qtxtCtrlGrp As QSSTextBox = Me.Controls(qryControls)
                holdValues(arrayIndex) = qtxtCtrlGrp.Text.ToString
                arrayIndex += 1
            Next

            ' Must be set before Show, because the returned values are routed by this value when
            ' ReturnData fires later.
            _LookupType = "CG"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ControlGroup, _
                                                        10, _
                                                        holdValues, _
                                                        "")
            ' Show is not modal, so the result arrives later through ReturnData and not here. Any
            ' exception in this handler is caught and ignored.
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " qbttnPayCode Click Handler "
    Private Sub qbttnPayCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        Try
            Dim holdValues(9) As String
            Dim arrayIndex As Integer = 0

            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtPayCode" & i.ToString
                Dim qtxtCtrlGrp As QSSTextBox = Me.Controls(qryControls)
                holdValues(arrayIndex) = qtxtCtrlGrp.Text.ToString
                arrayIndex += 1
            Next

            _LookupType = "PC"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PayCode, _
                                                        10, _
                                                        holdValues, _
                                                        "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " qbtnContractType Click Handler "
    Private Sub qbtnContractType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbtnContractType.Click
        Try
            Dim holdValues(9) As String
            Dim arrayIndex As Integer = 0

            For i As Integer = 1 To 10
                Dim qryControls As String = "qtxtContType" & i.ToString
                Dim qtxtCtrlGrp As QSSTextBox = Me.Controls(qryControls)
                holdValues(arrayIndex) = qtxtCtrlGrp.Text.ToString
                arrayIndex += 1
            Next

            _LookupType = "CT"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ContractType, _
                                                        10, _
                                                        holdValues, _
                                                        "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region " MasterFileLookup "

    ''' <summary>
    ''' WithEvents: assigning a new form detaches the handler from the previous one. A lookup window
    ''' opened earlier and still open no longer delivers its data.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2

    ''' <summary>
    ''' Maps holdValues(i - 1) to box i, so box 1 gets index 0 and box 10 gets index 9. An array
    ''' shorter than ten throws part-way, and the catch leaves the boxes already written as they
    ''' are.
    ''' </summary>
    Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData
        Try
            Dim masterFileControl As String = _LookupType

            Select Case masterFileControl
                Case "CT"
                    For i As Integer = 1 To 10
                        Dim qryControls As String = "qtxtContType" & i.ToString
                        Dim qtxtControlTo As QSSTextBox = Me.Controls(qryControls)
                        qtxtControlTo.Text = holdValues(i - 1)
                    Next
                Case "PC"
                    For i As Integer = 1 To 10
                        Dim qryControls As String = "qtxtPayCode" & i.ToString
                        Dim qtxtControlTo As QSSTextBox = Me.Controls(qryControls)
                        qtxtControlTo.Text = holdValues(i - 1)
                    Next
                Case "CG"
                    For i As Integer = 1 To 10
                        Dim qryControls As String = "qtxtCtrlGrp" & i.ToString
                        Dim qtxtControlTo As QSSTextBox = Me.Controls(qryControls)
                        qtxtControlTo.Text = holdValues(i - 1)
                    Next
            End Select

        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
