Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Program HRCMMAP. The startup loads only the logon district's job codes (HRMFMN2 12/12 into
''' _JobCodes) for it, so this form lists those job codes, read-only.
''' </summary>
Public Class frmCMM

    Private Sub frmCMM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtJobCodes As New DataTable("JobCodes")
        dtJobCodes.Columns.Add("Job Code", GetType(String))
        dtJobCodes.Columns.Add("Description", GetType(String))
        If _JobCodes IsNot Nothing Then
            For Each jobCode As TELTANORSystem.Databases.PERPAY.M_JOB_CODE In _JobCodes
                If jobCode IsNot Nothing AndAlso Trim(jobCode.Code) <> "" Then
                    dtJobCodes.Rows.Add(Trim(jobCode.Code), Trim(jobCode.Name))
                End If
            Next
        End If
        qgrdJobCodes.DataSource = dtJobCodes
        Me.Text = "Job Codes - District " & TELTANORClass.UserDiNo & " ( HRCMMAP )"
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
