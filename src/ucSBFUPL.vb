' Collects report criteria (batch, transaction code, date range and a Yes/No load option) and
' turns them into one fixed-width request string. Send builds a header of a constant code,
' zero-padded user fields, 37 spaces and a task name, then appends what GetData reads from the
' frmReport.SBFUPL instance. Load fills the option combo, and ClearField resets every input with
' the option back to N.
Imports TELTANORSystem.QSSSQLWhere
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text

Public Class ucSBFUPL

    ''' <summary>
    ''' Two-row Value/Description table bound to qcmbLoadOption; its Value, N or Y, is what GetData
    ''' sends.
    ''' </summary>
    Dim dtLoadOption As DataTable = New DataTable("dtLoadOption")

    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
    End Sub

    Private Function LoadHardCodedDropDowns() As String

        With dtLoadOption
            .Clear()

            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim ldrRow As DataRow

            ldrRow = .NewRow
            ldrRow("Value") = "N"
            ldrRow("Description") = "No"
            .Rows.Add(ldrRow)
            ldrRow = .NewRow
            ldrRow("Value") = "Y"
            ldrRow("Description") = "Yes"
            .Rows.Add(ldrRow)
        End With
        qcmbLoadOption.DataSource = dtLoadOption
        qcmbLoadOption.DisplayMember = "Description"
        qcmbLoadOption.ValueMember = "Value"
        qcmbLoadOption.SelectedValue = "N"

        Return ""
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim ldo As String = "00"
        Dim ldino As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim lyear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim lsite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim ltask As String = "subfuplst.!pjsch.!pact        "
        Dim lfiller As String = ""
        Dim i As Integer

        For i = 1 To 37
            lfiller += " "
        Next

        ' GetData runs on frmReport.SBFUPL, so that instance must exist before Send is called.
        Dim lstrData As String = frmReport.SBFUPL.GetData()

        msgSend = ldo + ldino + lyear + lsite + lfiller + ltask + lstrData

    End Sub

    ''' <summary>
    ''' Appends in order: user number padded to 3, full year, batch zero-padded to 4 (12 becomes
    ''' 0012), tran code space-padded to 4, the from and to dates as MMDDCCYY, then N or Y.
    ''' </summary>
    Private Function GetData() As String
        Dim lsbDataSearch As StringBuilder = New StringBuilder(4000)
        Dim lucSBFUPL As ucSBFUPL = frmReport.SBFUPL
        Dim larrstrData() As String = New String(10) {}

        lsbDataSearch.Append(TELTANORClass.UserDiNo.PadLeft(3, "0"c))
        lsbDataSearch.Append(getFullYear(TELTANORClass.UserYear))

        larrstrData = lucSBFUPL.UcMFBatch1.GetValues(True)
        lsbDataSearch.Append(larrstrData(0).PadLeft(4, "0"c))

        larrstrData = lucSBFUPL.UcMFTranCode1.GetValues(True)
        lsbDataSearch.Append(larrstrData(0).PadRight(4, " "c))

        ' Dates are read from Me and the other fields from frmReport.SBFUPL; when Send is the
        ' caller these are the same instance.
        lsbDataSearch.Append(getMMDDCCYYStringFromDate(Me.qdateFrom.DateOnScreen))

        lsbDataSearch.Append(getMMDDCCYYStringFromDate(Me.qdateTo.DateOnScreen))

        lsbDataSearch.Append(lucSBFUPL.qcmbLoadOption.SelectedValue.ToString)

        lucSBFUPL = Nothing
        Return lsbDataSearch.ToString()

    End Function

    Public Sub ClearField()
        UcMFBatch1.ClearField()
        UcMFTranCode1.ClearField()
        qdateTo.ClearDate()
        qdateFrom.ClearDate()
        qcmbLoadOption.SelectedValue = "N"
    End Sub

    Private Sub UcMFBatch1_BatchChanged(ByRef strValue As String) Handles UcMFBatch1.BatchChanged
        qlblStatus.Text = "Batch Status: "
        If Not strValue Is Nothing Then
            If Not strValue.Trim = "" Then
                ' Only the first row matching the batch number adds its status; with no match the
                ' label keeps just the prefix.
                Dim ldrPayFiles() As DataRow = dtPayBatch.Select("PbcNo = '" & strValue & "'")
                If ldrPayFiles.Length > 0 Then
                    qlblStatus.Text += ldrPayFiles(0)("PbcStatus").ToString()
                End If
            End If
        End If
    End Sub

End Class
