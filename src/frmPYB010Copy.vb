Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' frmPYB010's "Batch Copy": adds a new batch to frmPYB010's batch table copied from an existing
''' one (pay schedule and payroll range), with a new number and description. The new row is
''' marked as added ("A"), so frmPYB010's Save sends it like a row from Add Row.
''' </summary>
Public Class frmPYB010Copy

    Private Sub frmPYB010Copy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CurrentRows includes added and edited rows but not deleted ones, so a batch added and
        ' still unsaved can be copied, while a deleted one is not offered.
        cmbBatch.DataSource = New DataView(frmPYB010.dtPayBatch, "", "PbcNo", DataViewRowState.CurrentRows)
        cmbBatch.DisplayMember = "ComboboxDesc"
        cmbBatch.ValueMember = "PbcNo"
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        ' Because the source is a DataView, each item is a DataRowView. It is Nothing when nothing
        ' is selected, for example when the table is empty.
        Dim source As DataRowView = TryCast(cmbBatch.SelectedItem, DataRowView)
        Dim newNo As String = txtNewBatch.Text.Trim
        If source Is Nothing Then
            MsgBox("Select the batch to copy.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If newNo = "" Then
            MsgBox("New Batch number is required.", MsgBoxStyle.Exclamation)
            txtNewBatch.Focus()
            Exit Sub
        End If
        ' Numeric entries are padded so that they match stored numbers, so "7" becomes "0007". A
        ' number already four digits or longer is kept as typed.
        If IsNumeric(newNo) Then newNo = newNo.PadLeft(4, "0"c)
        ' Doubling quotes keeps a quote in the typed number from breaking the filter expression.
        If frmPYB010.dtPayBatch.Select("PbcNo = '" & newNo.Replace("'", "''") & "'").Length > 0 Then
            MsgBox("Batch " & newNo & " already exists.", MsgBoxStyle.Exclamation)
            txtNewBatch.Focus()
            Exit Sub
        End If

        Dim row As DataRow = frmPYB010.dtPayBatch.NewRow
        row("PbcRefDist") = TELTANORClass.UserDiNo
        row("PbcRefYear") = TELTANORClass.UserYear
        row("PbcNo") = newNo
        row("PbcDesc") = If(txtDesc.Text.Trim = "", source("PbcDesc"), txtDesc.Text.Trim)
        row("PbcPaySched") = source("PbcPaySched")
        row("PbcPayrollBeg") = source("PbcPayrollBeg")
        row("PbcPayrollEnd") = source("PbcPayrollEnd")
        row("PbcStatus") = "New"
        ' The copy takes none of the source's history: dates are set to Date.MinValue, and the
        ' times, IDs and record fields are cleared.
        For Each col As String In New String() {"PbcDateOpen", "PbcDateClosed", "PbcDateReleased", "PbcDateProcessed", "PbcDateMod"}
            row(col) = Date.MinValue
        Next
        For Each col As String In New String() {"PbcTimeOpen", "PbcTimeClosed", "PbcTimeReleased", "PbcTimeProcessed", "PbcTimeMod", _
                                                "PbcIdOpen", "PbcIdClosed", "PbcIdReleased", "PbcIdProcessed", "PbcIdMod", "PbcRecord"}
            row(col) = ""
        Next
        ' Built the same way as the list's display text, so "0007" with "Weekly" shows as "0007 -
        ' Weekly".
        row("ComboboxDesc") = newNo & " - " & row("PbcDesc").ToString
        row("RowChanged") = "A"
        frmPYB010.dtPayBatch.Rows.Add(row)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' No DialogResult is set here, so the caller does not see OK.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
