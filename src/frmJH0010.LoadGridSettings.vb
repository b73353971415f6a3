Partial Public Class frmJH0010

    ''' <summary>Restores the saved layout of a grid (the counterpart of SaveGridSettings in FormClosing).</summary>
    Private Sub LoadGridSettings(ByVal grid As DataGridView, ByVal widths As Boolean, ByVal order As Boolean, ByVal visible As Boolean, ByVal name As String)
        TELTANORSystem.TELTANORNetBase.SaveCustomSettings.LoadGridSettings(grid, widths, order, visible, name)
    End Sub

End Class
