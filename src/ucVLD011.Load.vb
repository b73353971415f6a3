' On load, sets the cycle text to "00", shortens qtxtBenHistFile when the socket proxy reports a
' QDBI server, and fills both Yes/No dropdowns, with each defaulting to "Yes".
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucVLD011
    Inherits System.Windows.Forms.UserControl

#Region "Form Overridden Events"
    Private Sub ucBM0850_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qtxtCycleP.Text = "00"

        ' Only QDBI servers get the 8-character limit and narrower box; other server types keep
        ' the box's existing length and width.
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            qtxtBenHistFile.MaxLength = 8
            qtxtBenHistFile.Width = 67
        End If

        LoadHardCodedDropDowns()
    End Sub
#End Region

#Region "Load Hard Coded Dropdowns"
    Private Sub LoadHardCodedDropDowns()
        qcmbLoadEmployeeVD.Clear()
        qcmbLoadEmployeeVD.AddItem("Yes", "Y")
        qcmbLoadEmployeeVD.AddItem("No", "N")
        qcmbLoadEmployeeVD.SelectedIndex = 0

        qcmbLoadEmployerVD.Clear()
        qcmbLoadEmployerVD.AddItem("Yes", "Y")
        qcmbLoadEmployerVD.AddItem("No", "N")
        qcmbLoadEmployerVD.SelectedIndex = 0
    End Sub
#End Region

End Class
