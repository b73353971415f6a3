' Packs the report's parameters from the text boxes, combo boxes and masked boxes into one
' fixed-width record, and Send puts a header built from the user's settings in front of it. Three
' lookup buttons open a master-file selection form seeded with the ten current values of one
' table. That form's ReturnData event writes the chosen values back, and _LookupType records which
' table the last lookup was for. Send is Shared, so it reads the fields of the instance held by
' frmReport.PCN610EG rather than those of any caller.
#Region " IMPORTS "
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
#End Region

Public Class ucPCN610EG

#Region " GLOBAL VARIABLE(S) "
    Friend retrieve As String = ""
    ''' <summary>
    ''' Replaced on every lookup click; because it is WithEvents, the ReturnData handler follows
    ''' whichever form was opened last.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2
    ''' <summary>
    ''' Holds "CT", "PC" or "CG", set just before the form is shown so that
    ''' MasterFileLookup_ReturnData knows which ten boxes to fill.
    ''' </summary>
    Private _LookupType As String = ""
#End Region

#Region " CONTROL FUNCTIONS "
    Private Sub ucPCN610EG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qbtnContractType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnControlGroup.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub
#End Region

#Region " DATA FUNCTION(S) "
    ''' <summary>
    ''' Builds a 210-character record, 85 header-field characters plus 20, 20, 40 and 45 for the
    ''' four tables, in the order the trailing comments name. Each value is cut with Strings.Left
    ''' and then brought to its fixed width with spaces, so a changed width or order moves every
    ''' later field.
    ''' </summary>
    Private Function GetData() As String
        Dim someData As String
        Dim sb As New Text.StringBuilder(2000)
        With sb
            .Append(CoreRoutines.GetFixedLengthString(qtxtReportTitle.Text, 30, " "c, True)) ':: RPT-TITLE
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtYear.Text, 2), 2, " "c, True)) ':: RPT-YR
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(mskFirstSSN.Text, 9), 9, " "c, True)) ':: SSN
            ' Only the first character of the combo text is sent, so the leading character of each
            ' item is its code.
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qcboSort.Text, 1), 1, " "c, True)) ':: RPT-SORT
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtNextPay.Text, 2), 2, " "c, True)) ':: NEXT-PAY-NO
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qcboBalanceSel.Text, 1), 1, " "c, True)) ':: PRT-OUT-OF-BAL
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtNameFrom.Text, 20), 20, " "c, True)) ':: LAST-NAME-FROM
            .Append(CoreRoutines.GetFixedLengthString(Strings.Left(qtxtNameTo.Text, 20), 20, " "c, True)) ':: LAST-NAME-TO
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtContType" & index.ToString
                ' Me.Controls(name) returns Nothing when no direct child has that name, so
                ' renaming a box makes .Text throw here.
                Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(txtBox.Text, 2), 2, " "c, True)) ':: CONTRACTTYPE-TABLE ':: X(02) OCCUR 10 TIMES
            Next
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtPayCode" & index.ToString
                Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(txtBox.Text, 2), 2, " "c, True)) ':: PAY-CODE-TABLE ':: X(02) OCCUR 10 TIMES
            Next
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtCtrlGrp" & index.ToString
                Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(txtBox.Text, 4), 4, " "c, True)) ':: CONTROL-GROUP-TABLE ':: X(04) OCCUR 10 TIMES
            Next
            For index As Integer = 1 To 5
                Dim sField As String = "mskSSN" & index.ToString
                Dim txtBox = DirectCast(Me.Controls(sField), MaskedTextBox)
                .Append(CoreRoutines.GetFixedLengthString(Strings.Left(txtBox.Text, 9), 9, " "c, True)) ':: SSN-Table ':: X(09) Occur 5 Times
            Next
        End With
        someData = sb.ToString
        Return someData
    End Function

    ''' <summary>
    ''' The result comes back through the ByRef argument, not a return value.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim DiNo As String = "00"
        ' PadLeft only pads, so a site number "7" becomes "007", but a value longer than the width
        ' is kept whole and shifts every field after it.
        Dim SiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim CyNo As String = getFullYear(TELTANORClass.UserYear)
        ' A site of "12" becomes "0012" in the same way.
        Dim SiteNo As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim TranDmd As String = "pcn610egst.!pjsch.!pact       "

        Dim userID As String = ""
        ' Builds a blank user ID field exactly 37 spaces wide.
        For index As Integer = 1 To 37
            userID &= " "
        Next
        ' GetData is Private, but this Shared method may call it on an instance of its own class.
        Dim msgText As String = frmReport.PCN610EG.GetData()

        msgSend = DiNo & SiNo & CyNo & SiteNo & userID & TranDmd & msgText

    End Sub

    ''' <summary>
    ''' Restores the defaults: empty boxes and fixed combo positions. qcboSort needs at least three
    ''' items and qcboBalanceSel at least two, or setting SelectedIndex throws.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportTitle.Clear()
        qtxtYear.Clear()
        mskFirstSSN.Clear()
        qcboSort.SelectedIndex = 2
        qtxtNextPay.Clear()
        qcboBalanceSel.SelectedIndex = 1
        qtxtNameFrom.Clear()
        qtxtNameTo.Clear()
        For index As Integer = 1 To 10
            Dim sField As String = "qtxtContType" & index.ToString
            Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
            txtBox.Clear()
        Next
        For index As Integer = 1 To 10
            Dim sField As String = "qtxtPayCode" & index.ToString
            Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
            txtBox.Clear()
        Next
        For index As Integer = 1 To 10
            Dim sField As String = "qtxtCtrlGrp" & index.ToString
            Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
            txtBox.Clear()
        Next
        For index As Integer = 1 To 5
            Dim sField As String = "mskSSN" & index.ToString
            Dim txtBox = DirectCast(Me.Controls(sField), MaskedTextBox)
            txtBox.Clear()
        Next
    End Sub

    Private Sub qbttnControlGroup_Click(sender As Object, e As EventArgs) Handles qbttnControlGroup.Click
        Try
            ' holderVar(9) has ten slots, 0 to 9, and trans runs one behind index to fill them in
            ' box order.
            Dim holderVar(9) As String
            Dim trans As Integer = 0
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtCtrlGrp" & index.ToString
                Dim txtbox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                holderVar(trans) = txtbox.Text.ToString
                trans += 1
            Next

            _LookupType = "CG"
            ' Passes the table's ten current values so the selection form starts from what is
            ' already entered.
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ControlGroup, 10, holderVar, "")
            ' Show is modeless, so the picked values arrive later through ReturnData, not from
            ' this call.
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the control-group lookup, for the pay-code boxes.
    ''' </summary>
    Private Sub qbttnPayCode_Click(sender As Object, e As EventArgs) Handles qbttnPayCode.Click
        Try
            Dim holderVar(9) As String
            Dim trans As Integer = 0
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtPayCode" & index.ToString
                Dim txtbox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                holderVar(trans) = txtbox.Text.ToString
                trans += 1
            Next

            _LookupType = "PC"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PayCode, 10, holderVar, "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence again, for the contract-type boxes.
    ''' </summary>
    Private Sub qbtnContractType_Click(sender As Object, e As EventArgs) Handles qbtnContractType.Click
        Try
            Dim holderVar(9) As String
            Dim trans As Integer = 0
            For index As Integer = 1 To 10
                Dim sField As String = "qtxtContType" & index.ToString
                Dim txtbox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                holderVar(trans) = txtbox.Text.ToString
                trans += 1
            Next

            _LookupType = "CT"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ContractType, 10, holderVar, "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies holdValues(0) to holdValues(9) into boxes 1 to 10 of the table named by _LookupType.
    ''' An array shorter than ten throws partway through, and the Catch leaves the earlier boxes
    ''' already overwritten. An empty or unknown _LookupType matches no case, so nothing changes.
    ''' </summary>
    Public Sub MasterFileLookup_ReturnData(holdValues() As String) Handles MasterFileLookup.ReturnData
        Try
            Select Case _LookupType
                Case "CT"
                    For index As Integer = 1 To 10
                        Dim sField As String = "qtxtContType" & index.ToString
                        Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                        txtBox.Text = holdValues(index - 1)
                    Next
                Case "PC"
                    For index As Integer = 1 To 10
                        Dim sField As String = "qtxtPayCode" & index.ToString
                        Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                        txtBox.Text = holdValues(index - 1)
                    Next
                Case "CG"
                    For index As Integer = 1 To 10
                        Dim sField As String = "qtxtCtrlGrp" & index.ToString
                        Dim txtBox = DirectCast(Me.Controls(sField), TELTANORTextBox)
                        txtBox.Text = holdValues(index - 1)
                    Next
            End Select
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
