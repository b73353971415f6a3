' Opens a master-file selection dialog that starts with the current contents of one group of text
' boxes, then writes the dialog's chosen values back into that same group. Each button handler
' copies its boxes' text into an array, stores a group tag in _LookupType and shows a new
' frmMasterFileSelect2 for the matching master file and slot count. MasterFileLookup_ReturnData
' switches on that tag to pick which boxes receive the returned array. The tag set by the opening
' button must therefore still be current when the dialog raises ReturnData. Any exception ends a
' handler without a message.
Imports QSSNETControls
Imports QSSNETBase
Partial Public Class UcSEN100
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies TxtEmpType1 through TxtEmpType10 so the dialog opens showing the ten employee types
    ''' already entered.
    ''' </summary>
    Private Sub BtnEmpType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmpType.Click
        Try
            Dim holdControl As String
            Dim holdValues(9) As String
            ' Each box is fetched by a name built from the loop counter. A name that is not a
            ' direct child of Me.Controls yields Nothing, so reading .Text throws and the Catch
            ' exits before any dialog is shown.
            For i As Integer = 1 To 10
                holdControl = "TxtEmpType" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                ' Index i - 1 maps boxes 1..10 onto slots 0..9, which is the order ReturnData uses
                ' to write them back.
                holdValues(i - 1) = holdTextBox.Text.ToString
            Next


            ' The tag is set before Show so that ReturnData later knows to fill the employee-type
            ' boxes.
            _LookupType = "ET"
            ' Handles on this field requires it to be WithEvents, so assigning a new form moves
            ' the ReturnData hookup to that form. The count 10 matches the length of holdValues.
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.EmployeeType, 10, holdValues, "")
            ' Show is non-modal, so this handler returns at once and the selection arrives later
            ' through ReturnData.
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same pattern for report codes, with boxes TxtRC1..TxtRC10 and tag "RC".
    ''' </summary>
    Private Sub BtnReportCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReportCode.Click
        Try
            Dim holdControl As String
            Dim holdValues(9) As String
            For i As Integer = 1 To 10
                holdControl = "TxtRC" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(i - 1) = holdTextBox.Text.ToString
            Next


            _LookupType = "RC"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ReportCode, 10, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' This is a single-value lookup: only TxtJobCode1 is sent, in a one-slot array with a count of
    ''' 1.
    ''' </summary>
    Private Sub BtnJC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC1.Click
        Try
            Dim holdValues(0) As String
            holdValues(0) = TxtJobCode1.Text.ToString

            _LookupType = "JC1"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 1, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' JC2 through JC5 repeat the JC1 pattern for TxtJobCode2..TxtJobCode5. Each uses its own tag
    ''' so ReturnData writes back to the right single box.
    ''' </summary>
    Private Sub BtnJC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC2.Click
        Try
            Dim holdValues(0) As String
            holdValues(0) = TxtJobCode2.Text.ToString

            _LookupType = "JC2"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 1, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC3.Click
        Try
            Dim holdValues(0) As String
            holdValues(0) = TxtJobCode3.Text.ToString

            _LookupType = "JC3"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 1, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC4.Click
        Try
            Dim holdValues(0) As String
            holdValues(0) = TxtJobCode4.Text.ToString

            _LookupType = "JC4"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 1, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC5.Click
        Try
            Dim holdValues(0) As String
            holdValues(0) = TxtJobCode5.Text.ToString

            _LookupType = "JC5"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 1, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Job-code group 6 reads boxes TxtJobCode11..15, not box 6. The separate idx counter packs
    ''' them into slots 0..4; for example, TxtJobCode13 goes to slot 2.
    ''' </summary>
    Private Sub BtnJC6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC6.Click
        Try
            Dim holdControl As String
            Dim holdValues(4) As String
            Dim idx As Integer = 0
            For i As Integer = 11 To 15
                holdControl = "TxtJobCode" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(idx) = holdTextBox.Text.ToString
                idx = idx + 1
            Next


            _LookupType = "JC6"
            ' For these multi-box groups, the count 5 equals the array length.
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 5, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Group 7 reads TxtJobCode21..25. Groups 8, 9 and 10 follow at 31..35, 41..45 and 51..55, each
    ''' paired with a tag of the same name.
    ''' </summary>
    Private Sub BtnJC7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC7.Click
        Try
            Dim holdControl As String
            Dim holdValues(4) As String
            Dim idx As Integer = 0
            For i As Integer = 21 To 25
                holdControl = "TxtJobCode" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(idx) = holdTextBox.Text.ToString
                idx = idx + 1
            Next


            _LookupType = "JC7"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 5, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC8.Click
        Try
            Dim holdControl As String
            Dim holdValues(4) As String
            Dim idx As Integer = 0
            For i As Integer = 31 To 35
                holdControl = "TxtJobCode" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(idx) = holdTextBox.Text.ToString
                idx = idx + 1
            Next


            _LookupType = "JC8"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 5, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC9.Click
        Try
            Dim holdControl As String
            Dim holdValues(4) As String
            Dim idx As Integer = 0
            For i As Integer = 41 To 45
                holdControl = "TxtJobCode" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(idx) = holdTextBox.Text.ToString
                idx = idx + 1
            Next


            _LookupType = "JC9"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 5, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub BtnJC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnJC10.Click
        Try
            Dim holdControl As String
            Dim holdValues(4) As String
            Dim idx As Integer = 0
            For i As Integer = 51 To 55
                holdControl = "TxtJobCode" & i.ToString
                Dim holdTextBox As TextBox = Me.Controls(holdControl)
                holdValues(idx) = holdTextBox.Text.ToString
                idx = idx + 1
            Next


            _LookupType = "JC10"
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.JobCode, 5, holdValues, "")
            MasterFileLookup.Show()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the dialog raises ReturnData. The array is indexed by slot, so it must hold at
    ''' least as many entries as the tagged group uses (10, 1 or 5). Otherwise indexing throws and
    ''' the Catch stops the update part-way, leaving earlier boxes already changed.
    ''' </summary>
    Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData
        Try
            Dim HoldControl As String
            ' A tag that matches no case, including an unset _LookupType, leaves every box
            ' unchanged.
            Select Case _LookupType
                ' BU uses the same ten-box layout with TxtBU1..TxtBU10; none of the buttons in
                ' this file set this tag.
                Case "BU"
                    For i As Integer = 1 To 10
                        HoldControl = "TxtBU" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 1)
                    Next
                Case "ET"
                    For i As Integer = 1 To 10
                        HoldControl = "TxtEmpType" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 1)
                    Next
                Case "RC"
                    For i As Integer = 1 To 10
                        HoldControl = "TxtRC" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 1)
                    Next
                ' Single-box groups use only slot 0, which matches the one-element array their
                ' buttons sent.
                Case "JC1"
                    TxtJobCode1.Text = holdValues(0)
                Case "JC2"
                    TxtJobCode2.Text = holdValues(0)
                Case "JC3"
                    TxtJobCode3.Text = holdValues(0)
                Case "JC4"
                    TxtJobCode4.Text = holdValues(0)
                Case "JC5"
                    TxtJobCode5.Text = holdValues(0)
                Case "JC6"
                    ' Subtracting the group's first box number realigns to slot 0. For JC6, i = 13
                    ' gives holdValues(2), the slot BtnJC6 filled from TxtJobCode13.
                    For i As Integer = 11 To 15
                        HoldControl = "TxtJobCode" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 11)
                    Next
                Case "JC7"
                    For i As Integer = 21 To 25
                        HoldControl = "TxtJobCode" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 21)
                    Next
                Case "JC8"
                    For i As Integer = 31 To 35
                        HoldControl = "TxtJobCode" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 31)
                    Next
                Case "JC9"
                    For i As Integer = 41 To 45
                        HoldControl = "TxtJobCode" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 41)
                    Next
                Case "JC10"
                    ' JC10 covers TxtJobCode51..55 with offset 51, the same pairing BtnJC10 used
                    ' when reading, so slot 4 returns to TxtJobCode55.
                    For i As Integer = 51 To 55
                        HoldControl = "TxtJobCode" & i.ToString
                        Dim HoldTextBox As TextBox = Me.Controls(HoldControl)
                        HoldTextBox.Text = holdValues(i - 51)
                    Next
            End Select
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
End Class
