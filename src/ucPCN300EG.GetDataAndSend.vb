' Builds a fixed-width request string from this control's fields, and fills groups of numbered
' text boxes from a master-file lookup form. Each lookup button collects the current values of one
' numbered box group, records which group is active in _LookupType, and opens
' frmMasterFileSelect2. That form's ReturnData event then writes the chosen values back into the
' group named by _LookupType. GetData reads every field in a fixed order and pads each one to a
' set width. The shared Send puts a header built from UserDiNo, UserYear and UserSite in front of
' that data.
Option Explicit On

Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucPCN300EG
    Inherits System.Windows.Forms.UserControl

#Region " Set "

    ''' <summary>
    ''' Copies the ten salary schedule boxes (qtxtSalSched1 to qtxtSalSched10) into a zero-based
    ''' array, so the lookup form opens with the values already on screen.
    ''' </summary>
    Private Sub qbttnSalSched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSalarySchedule.Click
        Try
            Dim index As Integer            ' For Loop Counter
            Dim txtName As String           ' Control Name
            Dim arrayDesc(9) As String      ' Array to store Tag
            Dim ctlDesc As TELTANORTextBox       ' Control

            For index = 1 To 10
                txtName = "qtxtSalSched" & CStr(index)
                ' The control is found by its built name, and box n goes into array slot n - 1.
                ctlDesc = Me.Controls.Item(txtName)
                arrayDesc(CInt(index - 1)) = ctlDesc.Text.ToString
            Next

            ' Must be set before the form is shown, because MasterFileLookup_ReturnData reads it
            ' to decide which boxes receive the returned values.
            _LookupType = "SS"

            ' The count of 10 passed here matches the array's ten slots (upper bound 9).
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.SalarySchedule, 10, arrayDesc, "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the ten work calendar boxes, tagged "WC" for the return handler.
    ''' </summary>
    Private Sub qbttnWorkCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnWorkCal.Click
        Try
            Dim index As Integer            ' For Loop Counter
            Dim txtName As String           ' Control Name
            Dim arrayDesc(9) As String      ' Array to store Tag
            Dim ctlDesc As TELTANORTextBox       ' Control

            For index = 1 To 10
                txtName = "qtxtWorkCal" & CStr(index)
                ctlDesc = Me.Controls.Item(txtName)
                arrayDesc(CInt(index - 1)) = ctlDesc.Text.ToString
            Next

            _LookupType = "WC"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.WorkCalendar, 10, arrayDesc, "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The pay schedule group has 20 boxes, so the array's upper bound is 19 and the count passed
    ''' to the lookup form is 20.
    ''' </summary>
    Private Sub qbttnPaySchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySchedule.Click
        Try
            Dim index As Integer            ' For Loop Counter
            Dim txtName As String           ' Control Name
            Dim arrayDesc(19) As String      ' Array to store Tag
            Dim ctlDesc As TELTANORTextBox       ' Control

            For index = 1 To 20
                txtName = "qtxtPaySched" & CStr(index)
                ctlDesc = Me.Controls.Item(txtName)
                arrayDesc(CInt(index - 1)) = ctlDesc.Text.ToString
            Next

            _LookupType = "PS"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PaySchedule, 20, arrayDesc, "")
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Formats a date as month/day/year, zero-filling one-digit months and days; month 3 and day 7
    ''' become "03" and "07". The year is appended as the plain number.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim strDtNum As String = ""

        ' This one date is treated as "no date" and becomes ten spaces, the same width as a
        ' formatted "MM/DD/YYYY" value, so a fixed-width layout stays aligned.
        If myDate = #12/31/1899# Then
            strDtNum = "          "
        Else

            ' get month
            If myDate.Month.ToString.Length < 2 Then
                strDtNum = strDtNum & "0" & myDate.Month.ToString
            Else
                strDtNum = strDtNum & myDate.Month.ToString
            End If

            strDtNum = strDtNum & "/"

            ' get day
            If myDate.Day.ToString.Length < 2 Then
                strDtNum = strDtNum & "0" & myDate.Day.ToString
            Else
                strDtNum = strDtNum & myDate.Day.ToString
            End If

            strDtNum = strDtNum & "/"

            ' get year
            strDtNum = strDtNum & myDate.Year.ToString

        End If ' date check

        Return strDtNum
    End Function

    ''' <summary>
    ''' Field order and widths define the record layout. Changing any width, or inserting a field,
    ''' shifts every field after it. Each value goes through GetFixedLengthString with a width, a
    ''' fill character and a flag.
    ''' </summary>
    Private Function GetData() As String
        Dim theXML As StringBuilder = New StringBuilder(4000)

        With theXML

            .Append(GetFixedLengthString(CStr(mskFirstSSN.Text.ToString), 9, " "c, True)) ' First SSN
            .Append(GetFixedLengthString(qtxtYear.Text, 2, " "c, True))                     ' Year
            ' Combo boxes contribute the tag of the selected list item rather than its displayed
            ' text, one character each.
            .Append(GetFixedLengthString(qcmbRequest.ListItemTag(qcmbRequest.SelectedIndex).ToString, 1, " "c, True)) ' Request
            .Append(getMMDDCCYYStringFromDate(qdtpEffective.DateOnScreen))          ' Effective Date
            ' Two blanks follow the effective date in the layout.
            .Append(Space(2))
            .Append(GetFixedLengthString(qcmbFormat.ListItemTag(qcmbFormat.SelectedIndex).ToString, 1, " "c, True))  'Format
            .Append(GetFixedLengthString(qcmbPayEvents.ListItemTag(qcmbPayEvents.SelectedIndex).ToString, 1, " "c, True)) 'qcmbPayEvents
            .Append(GetFixedLengthString(qcmbSelectionOption.ListItemTag(qcmbSelectionOption.SelectedIndex).ToString, 1, " "c, True)) 'qcmbSelectionOption
            .Append(GetFixedLengthString(qcmbPayInterface.ListItemTag(qcmbPayInterface.SelectedIndex).ToString, 1, " "c, True)) 'Pay interface
            .Append(GetFixedLengthString(qcmbSortOption.ListItemTag(qcmbSortOption.SelectedIndex).ToString, 1, " "c, True)) 'Sort Option
            .Append(GetFixedLengthString(qcmbAddressing.ListItemTag(qcmbAddressing.SelectedIndex).ToString, 1, " "c, True)) 'qcmbAddressing
            .Append(GetFixedLengthString(qcmbPrinter.ListItemTag(qcmbPrinter.SelectedIndex).ToString, 1, " "c, True)) 'qcmbPrinter
            .Append(GetFixedLengthString(qtxtPayrollNumber.Text, 2, " "c, True)) ' Payroll Calendar
            .Append(GetFixedLengthString(qcmbNewContract.ListItemTag(qcmbNewContract.SelectedIndex).ToString, 1, " "c, True)) 'qcmbNewContract

            ' contract types on screen
            Dim intIndex As Integer
            Dim qtxtName As String
            Dim qtxtBox As TELTANORTextBox

            For intIndex = 1 To 10
                qtxtName = "qtxtContractType" & CStr(intIndex)
                qtxtBox = Me.Controls.Item(qtxtName)
                ' A blank contract type still writes two spaces, so the slots after it keep their
                ' positions.
                If Trim(qtxtBox.Text) <> "" Then
                    .Append(GetFixedLengthString(CStr(qtxtBox.Text), 2, " "c, True))
                Else
                    .Append(Space(2))
                End If
            Next

            For intIndex = 1 To 10
                qtxtName = "qtxtPayCode" & CStr(intIndex)
                qtxtBox = Me.Controls.Item(qtxtName)
                If Trim(qtxtBox.Text) <> "" Then
                    ' Pay codes use "0" fill with the flag False, unlike contract types, but a
                    ' blank box still writes two spaces rather than zeros.
                    .Append(GetFixedLengthString(CStr(qtxtBox.Text), 2, "0"c, False))
                Else
                    .Append(Space(2))
                End If
            Next ' qtxtBox

            ' salary schedule
            For intIndex = 1 To 10
                qtxtName = "qtxtSalSched" & CStr(intIndex)
                qtxtBox = Me.Controls.Item(qtxtName)
                If Trim(qtxtBox.Text) <> "" Then
                    .Append(GetFixedLengthString(CStr(qtxtBox.Text), 2, "0"c, False))
                Else
                    .Append(Space(2))
                End If
            Next ' sal sched

            ' Work Calendar
            For intIndex = 1 To 10
                qtxtName = "qtxtWorkCal" & CStr(intIndex)
                qtxtBox = Me.Controls.Item(qtxtName)
                If Trim(qtxtBox.Text) <> "" Then
                    ' Work calendar entries take four characters each, so the ten boxes fill 40
                    ' positions.
                    .Append(GetFixedLengthString(CStr(qtxtBox.Text), 4, "0"c, False))
                Else
                    .Append(Space(4))
                End If
            Next

            For intIndex = 1 To 20
                qtxtName = "qtxtPaySched" & CStr(intIndex)
                qtxtBox = Me.Controls.Item(qtxtName)
                ' Pay schedule boxes are appended even when blank, six characters each with space
                ' fill, 120 positions for the twenty boxes.
                .Append(GetFixedLengthString(CStr(qtxtBox.Text), 6, " "c, True))
            Next
            '  Do masks and begin ssn after this
            For intIndex = 1 To 5
                ' The five masked boxes mskSSN1 to mskSSN5 each take nine characters, after the
                ' first SSN near the start of the record.
                Dim mskName As String = "mskSSN" & CStr(intIndex)
                Dim mskCtl As MaskedTextBox = Me.Controls.Item(mskName)
                .Append(GetFixedLengthString(CStr(mskCtl.Text.ToString), 9, " "c, True)) ' includes leading zeros
            Next
            ' Uses the selected item's text, not a tag. The LostFocus handler keeps an item
            ' selected so this value is set.
            .Append(GetFixedLengthString(CStr(qcmbBxSsnMask.SelectedItem.ToString), 1, " "c, True))
            ' The record ends with a single Y or N flag from the checkbox.
            If qchkBackAddress.Checked Then
                .Append("Y")
            Else
                .Append("N")
            End If

        End With

        Return theXML.ToString

    End Function
#End Region

#Region " Send "
    ''' <summary>
    ''' Assigns the complete message to msgSend. The header is function code "00", then UserDiNo
    ''' left-padded with zeros to 3 (for example "7" becomes "007"), then UserYear and UserSite
    ''' padded to 4, then 37 spaces and the program field. Because this is Shared, the data comes
    ''' from the frmReport.PCN300EG instance rather than Me.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim index As Integer
        Dim FunctionCode As String = "00"
        Dim strDiNo As String = UserDiNo.PadLeft(3, "0"c)
        Dim strYear As String = UserYear.PadLeft(4, "0"c)
        Dim strSite As String = UserSite.PadLeft(4, "0"c)
        Dim codeAndProgram As String = "pcn300egst.!pjsch.!pact       "
        Dim nullChars As String = ""
        ' Builds the run of 37 spaces that separates the site from the program field.
        For index = 1 To 37
            nullChars = nullChars & " "
        Next

        ' GetData is an instance method, so it is called on the control held by frmReport.
        Dim tmpString As String = frmReport.PCN300EG.GetData
        msgSend = FunctionCode & strDiNo & strYear & strSite & nullChars & codeAndProgram & tmpString

    End Sub

#End Region

    ''' <summary>
    ''' ClearControls2 runs first, and the defaults are applied afterward so the clearing does not
    ''' wipe them out.
    ''' </summary>
    Public Sub ClearField()
        ClearControls2(Me.Controls)
        ' form defaults
        qcmbFormat.SelectedIndex = 2
        qcmbSelectionOption.SelectedIndex = 1

        qcmbAddressing.SelectedIndex = 2
        qchkBackAddress.Checked = False
    End Sub


    Private Sub qcmbBxSsnMask_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Uppercases the typed text and selects the matching list item. If nothing matches,
        ' SelectedItem stays Nothing.
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedItem Is Nothing Then
            ' Falls back to the first item, so the SSN mask always has a selection when GetData
            ' reads it.
            qcmbBxSsnMask.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Writes returned values into the box group named by _LookupType, with box n taking element n
    ''' - 1. holdValues must hold at least 10 entries, or 20 for "PS". An unrecognised type changes
    ''' no boxes.
    ''' </summary>
    Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData
        Try
            Select Case _LookupType
                Case "CT"
                    Dim index As Integer            ' For Loop Counter
                    Dim txtName As String           ' Control Name
                    Dim txtbox As TELTANORTextBox       ' Control

                    For index = 1 To 10
                        txtName = "qtxtContractType" & CStr(index)
                        txtbox = Me.Controls.Item(txtName)
                        txtbox.Text = holdValues(index - 1)
                    Next index

                Case "PC"
                    Dim index As Integer            ' For Loop Counter
                    Dim txtName As String           ' Control Name
                    Dim txtbox As TELTANORTextBox       ' Control

                    For index = 1 To 10
                        txtName = "qtxtPayCode" & CStr(index)
                        txtbox = Me.Controls.Item(txtName)
                        txtbox.Text = holdValues(index - 1)
                    Next index

                Case "SS"
                    Dim index As Integer            ' For Loop Counter
                    Dim txtName As String           ' Control Name
                    Dim txtbox As TELTANORTextBox       ' Control

                    For index = 1 To 10
                        txtName = "qtxtSalSched" & CStr(index)
                        txtbox = Me.Controls.Item(txtName)
                        txtbox.Text = holdValues(index - 1)
                    Next index

                Case "WC"
                    Dim index As Integer            ' For Loop Counter
                    Dim txtName As String           ' Control Name
                    Dim txtbox As TELTANORTextBox       ' Control

                    For index = 1 To 10
                        txtName = "qtxtWorkCal" & CStr(index)
                        txtbox = Me.Controls.Item(txtName)
                        txtbox.Text = holdValues(index - 1)
                    Next index

                Case "PS"
                    Dim index As Integer            ' For Loop Counter
                    Dim txtName As String           ' Control Name
                    Dim txtbox As TELTANORTextBox       ' Control

                    ' The pay schedule is the one group of twenty, matching the count of 20 its
                    ' button passes to the lookup form.
                    For index = 1 To 20
                        txtName = "qtxtPaySched" & CStr(index)
                        txtbox = Me.Controls.Item(txtName)
                        txtbox.Text = holdValues(index - 1)
                    Next index
            End Select

        Catch ex As Exception

        End Try
    End Sub
End Class
