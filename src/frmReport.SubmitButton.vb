' Runs Submit for the toolbar button and menu item under a wait cursor that blocks repeat clicks,
' shows failures in a message box, and forwards status text and a shared selection value.
Imports TELTANORSystem.TELTANORNetControls.clsControlUtils
Imports TELTANORSystem.TELTANORNetBase.modDateTimeProc
Imports TELTANORSystem.QSSNETDatabases
Imports TELTANORSystem.QSSNETDatabases.QSSDBUTIL
Imports TELTANORSystem.teltanorNetControls.clsTELTANOR_DataUI
Imports TELTANORSystem.TELTANORNetBase.clsBaseDataSupport
Imports TELTANORSystem.TELTANORNetBase.clsUserInfo
Imports TELTANORSystem.TELTANORNetBase.modFilenameUtils
Imports TELTANORSystem.TELTANORNetBase.modSysUtils



Partial Public Class frmReport
    Inherits Form

    Private Sub TlStrpBttnSubmit_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnSubmit.Click, SubmitToolStripMenuItem.Click
        ' The wait cursor doubles as a busy flag, so clicks during a running Submit are ignored.
        If Cursor = Cursors.WaitCursor Then Return
        Try

            Cursor = Cursors.WaitCursor

            Submit()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Resetting here also clears that busy flag after errors.
            Cursor = Cursors.Default
        End Try

    End Sub

    Friend Sub DisplayMsg(msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Public Shared Sub LoadSelection(selectTree As String)
        ' selTree must be Shared, so every form instance sees this value.
        selTree = selectTree
    End Sub
End Class
