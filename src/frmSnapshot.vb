' Fetches the list of saved snapshots from the server when the form opens, shows it in a list box,
' and lets the user pass a chosen name back to frmReport. GetData attaches ProcessPageSnapshot and
' HandleTimeout to the shared callback object, sends the request, then pumps the message loop
' until both busy flags clear. ProcessPageSnapshot cuts the first cached record into fixed
' 57-character lines, filling both the list box and the snapshot array. The return button and
' return menu item copy the selection, the array and its size into frmReport before closing.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Public Class frmSnapshot
    ''' <summary>
    ''' True from sending the request until a reply or timeout arrives; GetData's first wait loop
    ''' spins on it.
    ''' </summary>
    Private _IsSearching As Boolean = False
    ''' <summary>
    ''' True while the reply is being split into lines; GetData's second wait loop spins on it.
    ''' </summary>
    Private _IsProcessing As Boolean = False
    Private count As Integer
    ''' <summary>
    ''' Friend so the return handlers can pass the line count to frmReport along with the snapshot
    ''' array.
    ''' </summary>
    Friend rptsize As Integer
    Friend snapshot() As String

    Private Sub frmSnapshot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' UI Visual Aids 9/22/2006
        tslInfo.Text = "Yr: 20" & TELTANORClass.UserYear & "   Dist: " & TELTANORClass.UserDiNo & "   Site: " & TELTANORClass.UserSite
        tslDate.Text = Date.Today.ToShortDateString.ToString
        tslTime.Text = Date.Now.ToShortTimeString.ToString

        tlStrpBttnReturn.Image = TELTANORGlobal.GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
        tlStrpBttnReturn.ToolTipText = "Return [Ctrl+R]"
        tlStrpBttnCancel.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        tlStrpBttnCancel.ToolTipText = "Cancel [F12]"
        tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

        GetData()
    End Sub

    Public Sub GetData()
        Dim strPaySubCode1 As String = "12" 'this takes the user to the Payroll Sub Menu 1
        Dim strOptionPayBD As String = "03"  ' this takes the user to Select the print Report Option
        Dim strSelection As String = ""

        ' Caching makes the reply collect in Records, and ResetRecords drops earlier replies so
        ' ssRecs(0) holds only this one.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS

        EntryPoint._HRSCB.ResetRecords()

        _IsSearching = True

        ' Handlers are attached before sending so a quick reply cannot arrive unheard.
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPageSnapshot
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._HRSocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._HRSocketProxy.TaskInfo, strPaySubCode1, strOptionPayBD, "00", "Y", strSelection))
        ' wait for server responses
        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While

    End Sub

    Public Sub ProcessPageSnapshot(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        'retrieve new record
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPageSnapshot
        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' _IsProcessing is raised before _IsSearching drops, so GetData passes straight from the
        ' first wait into the second.
        _IsProcessing = True
        _IsSearching = False
        Dim ssRecs() As String = EntryPoint._HRSCB.Records

        Dim rbufferlen As Integer = ssRecs(0).Length
        Dim sbufferlen As Integer = 57
        Dim positionout As Integer = 0

        'Determine the report size
        rptsize = CInt(rbufferlen / sbufferlen)
        ' ReDim sets the upper bound, so there are rptsize + 1 slots and the last stays empty.
        ReDim snapshot(rptsize)

        'Start the snapshot readback

        'If the first line is the string "No snapshot" 
        If ssRecs(0).Contains("No snapshot") = True Then
            qlstBxSnapshot.Items.Add(ssRecs(0).Trim())
        Else
            For count = 1 To rptsize
                ' Line count - 1 starts at positionout, so with count 2 it takes characters 57
                ' through 113.
                snapshot(count - 1) = ssRecs(0).Substring(positionout, sbufferlen).Trim()
                qlstBxSnapshot.Items.Add(snapshot(count - 1))
                positionout = positionout + sbufferlen
            Next
        End If
        _IsProcessing = False

    End Sub

    ''' <summary>
    ''' Runs instead of ProcessPageSnapshot when the server does not answer. Each handler is
    ''' detached in its own Try so one failure cannot skip the other. Clearing both flags lets
    ''' GetData return with the list left empty.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessPageSnapshot
        Catch ex As Exception
            'error attempting to detach handler
        End Try

        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
            'error attempting to detach handler
        End Try

        _IsSearching = False
        _IsProcessing = False
    End Sub

    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub tlStrpBttnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click
        ' SelectedIndex is -1 when nothing is chosen, so the name box is left as it was, but the
        ' array and size are still passed.
        If qlstBxSnapshot.SelectedIndex >= 0 Then
            frmReport.PAYSUB1.qtxtBxSnapName.Text = qlstBxSnapshot.SelectedItem.ToString
        End If
        frmReport.snapshotFile = snapshot
        frmReport.snapshotSize = rptsize
        Me.Close()
    End Sub

    Private Sub tlStrpBttnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnCancel.Click
        Me.Close()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClear.Click
        ' Only the selection is cleared; the listed snapshots stay.
        qlstBxSnapshot.SelectedIndex = -1
    End Sub

    Private Sub tlStrpMnItmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClose.Click
        Me.Close()
    End Sub

    Private Sub tlStrpMnItmReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmReturn.Click
        ' Same hand-back as the Return button, reached from the menu.
        If qlstBxSnapshot.SelectedIndex >= 0 Then
            frmReport.PAYSUB1.qtxtBxSnapName.Text = qlstBxSnapshot.SelectedItem.ToString
        End If
        frmReport.snapshotFile = snapshot
        frmReport.snapshotSize = rptsize
        Me.Close()
    End Sub

    Private Sub tlStrpMnItmClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClear.Click
        qlstBxSnapshot.SelectedIndex = -1
    End Sub

    Private Sub tlStrpMnItmPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmPrtScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub
End Class
