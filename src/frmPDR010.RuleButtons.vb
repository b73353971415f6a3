' Checks whether the rule set chosen on the form already has a record in the cached rule set
' table, sets the rule editing buttons to match, and prints the grid on the selected tab.
' DoesRuleExist hands the button state to DisableEnableRuleButtons when a record is found, and to
' CheckButtonSecurity otherwise.
Imports TELTANORSystem.Classes
Imports TELTANORSystem.DB
Imports DB = TELTANORSystem.DB
Imports TELTANORSystem.GUI
Imports TELTANORSystem.Classes.CStr

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    Private Function DoesRuleExist() As Boolean
        DisplayMsg("")

        ' Reset first, so an empty rule set or a failed lookup reports no record.
        booRecordExists = False

        If strCurrentRuleSetRS <> "" Then
            Try
                Dim dtr As DataRow()

                ''set statement to get rule set module records as defind by RulesetID
                Dim strFilter As String

                ' The key joins system, program and rule set, so "A", "P" and "R" give RecordKey =
                ' 'APR'. Quotes are doubled after joining.
                strFilter = "RecordKey = '" & (Convert.ToString((CType(qcmbSystemIDRS, ListControl)).SelectedValue) & _
                    Convert.ToString((CType(qcmbProgram, ListControl)).SelectedValue) & strCurrentRuleSetRS).Replace("'", "''") & "'"

                dtr = EntryPoint._dtMFRuleSet.Select(strFilter)
                If Not dtr Is Nothing And dtr.Length > 0 Then
                    booRecordExists = True

                End If

            Catch ex As Exception

            End Try
        End If

        If booRecordExists = True Then
            ' A found record passes False, which disables the editing buttons.
            DisableEnableRuleButtons(Not booRecordExists)

        Else
            CheckButtonSecurity()


        End If

        Return booRecordExists

    End Function

    Private Function DisableEnableRuleButtons(value As Boolean) As String

        tsbSaveAndNext.Enabled = value
        tsmSaveAndNext.Enabled = value

        tsmAddRow.Enabled = value
        tlStrpBttnAdd.Enabled = value


        tsbDeleteRow.Enabled = value
        tsmDeleteRow.Enabled = value
        tlStrpBttnSave.Enabled = value

        ' The save menu item is disabled whatever value is passed.
        tsmSave.Enabled = False

        ' Security checks run after the buttons above are set.
        CheckButtonSecurity()
        Return ""
    End Function

    Private Sub tsbGridoutput_Click(sender As Object, e As EventArgs) Handles tsmPrintGrid.Click, tsbGridoutput.Click

        ' An unlisted tab name prints nothing.
        Select Case tabctrlReports.SelectedTab.Name

            Case "tbSystemID"
                qgrdID.OutputGrid()

            Case "tbPrograms"
                qgrdPrograms.OutputGrid()

            Case "tbRules"
                qgrdRules.OutputGrid()

            Case Else

        End Select

    End Sub

End Class
