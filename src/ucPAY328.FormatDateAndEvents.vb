' Part of the ucPAY328 user control that normalizes date text, switches report commands when the
' tab changes and explains PAYEIS selection. FormatDate rewrites an input date as a CCYYMMDD
' string, but only when the server data type is "QDBI" and the interpret-date combo is set to "Y".
' The tab handler shows or hides paired toolbar buttons and menu items on frmReport for the
' selected tab. The Button1 handler builds a help message from the PAYEIS security setting and the
' server type, then shows it in a modal frmCustomMessage dialog.
Imports System.Windows.Forms
Imports TELTANORSystem.Base.Data.Reports
Imports TELTANORSystem.Base.Data
Imports TELTANORSystem.Base
Imports TELTANORSystem.Base.Logging

Partial Public Class ucPAY328
    Inherits System.Windows.Forms.UserControl

    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)

#Region "Private Methods"

#Region "Format Date"

    ''' <summary>
    ''' Tries three readings in turn and returns the first one that parses to a non-zero date.
    ''' CCYYMMDD input is returned unchanged, and the other two readings are re-emitted as CCYYMMDD.
    ''' Because the condition uses And, which does not short-circuit,
    ''' qcmbInterpretDate.SelectedValue is read even when the server type is not "QDBI".
    ''' </summary>
    Private Function FormatDate(ByVal id As String) As String
        Dim strTemp As String = ""
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" And qcmbInterpretDate.SelectedValue.ToString = "Y" Then
            Try
                Dim myDate As Date = getDateFromCCYYMMDDString(id)
                If Not isZeroDate(myDate) Then
                    Return id
                End If
            Catch ex As Exception

            End Try
            ' Reached when the CCYYMMDD attempt threw or produced a zero date, because the empty
            ' Catch blocks make each failure fall through to the next format.
            Try
                Dim myDate As Date = StringToDate(id)
                If Not isZeroDate(myDate) Then
                    strTemp = getCCYYMMDDStringFromDate(myDate)
                    Return strTemp
                End If
            Catch ex As Exception

            End Try
            Try
                ' Month-first text is tried last, so text that StringToDate already accepts never
                ' reaches this reading.
                Dim myDate As Date = getDateFromMMDDCCYYString(id)
                If Not isZeroDate(myDate) Then
                    strTemp = getCCYYMMDDStringFromDate(myDate)
                    Return strTemp
                End If
            Catch ex As Exception

            End Try
            ' Still the empty string here, so input that no reading accepts becomes "" rather than
            ' the original text.
            Return strTemp

        Else
            ' For any other server type, or when interpretation is off, the caller gets the text
            ' exactly as entered.
            Return id
        End If

    End Function

#End Region

#End Region

#Region "Events"

    ''' <summary>
    ''' Wired to SelectedIndexChanged and matched on the tab's Name, so renaming a tab silently
    ''' stops the switch. Tabs other than the two named ones leave visibility as it was.
    ''' </summary>
    Private Sub tabctrlReports_TabIndexChanged(sender As Object, e As EventArgs) Handles tabctrlReports.SelectedIndexChanged
        Dim strSelectedTabName As String = tabctrlReports.SelectedTab.Name
        Select Case strSelectedTabName
            Case "tabReportSelections"
                ' The selections tab shows only the Clear Files pair and hides the four other
                ' clear commands.
                With frmReport
                    .tsbClearBenefits.Visible = False
                    .mnuClearBenefits.Visible = False
                    .tsbClearOtherAccounts.Visible = False
                    .mnuClearOtherAccounts.Visible = False
                    .tsbClearOtherAll.Visible = False
                    .mnuClearOtherAll.Visible = False
                    .tsbClearOtherSSN.Visible = False
                    .mnuClearOtherSSN.Visible = False
                    .mnuClearFiles.Visible = True
                    .tsbClearFiles.Visible = True
                End With

            Case "tabSSN"
                ' The SSN tab is the exact inverse: it shows the four benefit, account, all and
                ' SSN clear pairs and hides Clear Files.
                With frmReport
                    .tsbClearBenefits.Visible = True
                    .mnuClearBenefits.Visible = True
                    .tsbClearOtherAccounts.Visible = True
                    .mnuClearOtherAccounts.Visible = True
                    .tsbClearOtherAll.Visible = True
                    .mnuClearOtherAll.Visible = True
                    .tsbClearOtherSSN.Visible = True
                    .mnuClearOtherSSN.Visible = True
                    .mnuClearFiles.Visible = False
                    .tsbClearFiles.Visible = False
                End With

        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sb As New System.Text.StringBuilder
        ' Only the first three characters of this setting are used, as the prefix that marks a
        ' nine-digit entry as an EXTREF.
        Dim strPayEIS As String = EntryPoint._SecuritySettings("PAYEIS").ToString
        Dim strVersion As String
        ' The minimum PAY328 version quoted in the message depends on the server data type.
        If (EntryPoint._MySocketProxy.ServerDataType = "QDBI") Then
            strVersion = "L.00.08"
        Else
            strVersion = "H.00.17"
        End If
        With sb
            .Append("TELTANOR/OASIS HR/Payroll has support for selecting employees by SSN (9 digit social security number) or EXTREF (6 digit external reference number) values. Screens with only SSN selection field(s) optionally support the selection by EXTREF using a three (3) digit prefix followed by the six (6) digit EXTREF entered into the SSN selection field.")
            .Append(vbNewLine)
            .Append(vbNewLine)
            .Append("The optional EXTREF selection is enabled by setting the PAYEIS security parameter with the three (3) digit prefix which signals the entered nine (9) digit value is to be treated as an EXTREF value when selecting the employee. The TELTANOR/OASIS program which executes and selects employees must also be upgraded to support PAYEIS.")
            .Append(vbNewLine)
            .Append(vbNewLine)

            ' A numeric first three characters counts as PAYEIS being defined, and that prefix is
            ' echoed back to the user.
            If strPayEIS IsNot Nothing AndAlso IsNumeric(Mid(strPayEIS, 1, 3)) Then
                .Append("You have PAYEIS defined as: " & Mid(strPayEIS, 1, 3))
                .Append(".  SSN values with a prefix of " & Mid(strPayEIS, 1, 3))
                .Append(" will be interpreted as an EXTREF (last 6 digits of SSN) to select the employee when the TELTANOR/OASIS program has been upgraded to support PAYEIS.")
                .Append(vbNewLine)
                .Append(vbNewLine)
                .Append("PAY328 versions " & strVersion & " and later support PAYEIS. You CAN select employees by EXTREF by entering " & Mid(strPayEIS, 1, 3) & " followed by the six (6) digit EXTREF in the SSN selection field as long as your TELTANOR/OASIS system administrator has installed PAY328 version " & strVersion & " or later.")
            Else
                ' Any other value, including a non-numeric prefix, produces the "not defined"
                ' text.
                .Append("You do NOT have PAYEIS defined. Contact your TELTANOR/OASIS system administrator to setup PAYEIS support.")
                .Append(vbNewLine)
                .Append(vbNewLine)
                .Append("PAY328 versions " & strVersion & " and later support PAYEIS. However, you do NOT have PAYEIS defined so you CANNOT select by EXTREF on this screen. Contact your TELTANOR/OASIS system adminstrator to setup PAYEIS support.")

            End If
        End With
        Dim btnTextLeft As String = "Ok"
        Dim btnTextRight As String = "Print Message"

        Dim inputTlbr As String = ""
        ' The two button captions are passed along with the built text, and the dialog title is
        ' "PAY328".
        Dim resp1 As New frmCustomMessage("PAY328", sb.ToString, btnTextLeft, btnTextRight, inputTlbr, 2, 13, True, True)
        Try
            resp1.ShowDialog()
        Catch ex As Exception

        Finally
            ' Disposed in Finally, so the dialog is released even when ShowDialog throws. That
            ' exception is swallowed.
            resp1.Dispose()
        End Try
    End Sub

#End Region

End Class
