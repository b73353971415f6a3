Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY

''' <summary>
''' Program HOURRATE. The startup loads only the districts (PERPAY.DISTRICT) and the locations
''' sorted by name (PERPAY.LOCATION) for it, so this form shows those: the districts, the logon
''' district selected, and the location keys, read-only.
''' </summary>
Public Class frmHOURRATE

    Private Sub frmHOURRATE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
            Dim dist As DISTRICT = DirectCast(kvp.Value, DISTRICT)
            Dim item As String = dist.No & " - " & dist.Name
            If Not cmbDistrict.Items.Contains(item) Then
                Dim index As Integer = cmbDistrict.Items.Add(item)
                If dist.No = TELTANORClass.UserDiNo Then cmbDistrict.SelectedIndex = index
            End If
        Next
        If cmbDistrict.SelectedIndex < 0 AndAlso cmbDistrict.Items.Count > 0 Then cmbDistrict.SelectedIndex = 0
        For Each key As String In _LocationDictionary.Keys
            lstLocations.Items.Add(key)
        Next
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
