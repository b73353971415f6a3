Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmMain

    ''' <summary>
    ''' Pictures and tips of the two toolbar buttons.
    ''' </summary>
    Private Sub SeupToolbar()
        tlStrpBttnSelect.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap
        tlStrpBttnSelect.ToolTipText = "Select Form"
        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tlStrpBttnClose.ToolTipText = "Close [F12]"
    End Sub

    ''' <summary>
    ''' The form's icon and the tree's pictures: SetupHRXTree uses index 4 for the root, 2 for a
    ''' program and 5 for the selected node.
    ''' </summary>
    Private Sub SetUpOtherIcons()
        Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24")
        For Each strIcon As String In New String() {"icoPROPS16", "icoPROPS16", "icoPROPS16", "icoPROPS16", "icoQSSPERRPTSELECTOR24", "icoEXECUTE24"}
            imgTree.Images.Add(TELTANORGlobal.GetTELTANORIcon(strIcon))
        Next
        tvHRX.ImageList = imgTree
    End Sub

    ''' <summary>
    ''' Starts the status bar empty: no message, no mode and no progress bar.
    ''' </summary>
    Private Sub ClearDisplay()
        DisplayStatus("")
        tspOption.Text = ""
        tspStatus.Visible = False
    End Sub

    ''' <summary>
    ''' Same as the module's SplitRecords, for callers that name the form.
    ''' </summary>
    Friend Shared Function SplitRecords(ByVal strRecords() As String, ByVal intRecSize As Integer) As String()
        Return EntryPoint.SplitRecords(strRecords, intRecSize)
    End Function

End Class
