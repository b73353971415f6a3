' Keeps one saved string array of print options for each report key, along with the main form's
' close and About menu handlers. SaveData and RetrieveData both branch on the report key held in
' frmReport.selTree at the moment of the call, so a caller sets that key first and then saves or
' reads the array filed under it. Both methods are Shared and read or write the data fields
' directly, so those fields are Shared as well: one slot per key for the whole program rather than
' one per open form. Several pairs of keys ending in sd and ld share a single slot.
Imports System.Drawing.Printing
Imports TELTANORSystem.TELTANORNetBase
Imports QSSNETShared
Imports QSSNETControls

Partial Public Class frmMain
    Inherits Form
    Implements ITerminator

#Region "Save and Load Print Options Data"
    ''' <summary>
    ''' Stores x in the field for the current frmReport.selTree, returning at the first matching
    ''' test, so each call writes exactly one field or none. The array reference itself is stored,
    ''' not a copy, so later changes the caller makes to its elements are seen by RetrieveData. A
    ''' key that matches none of the tests stores nothing and raises no error. Passing Nothing as x
    ''' sets the matching slot to Nothing. Every key tested here must appear in RetrieveData with
    ''' the same field, or saved options can never be read back.
    ''' </summary>
    Public Shared Sub SaveData(ByVal x() As String)
        ' selTree is read again by each test and never changed here, so the result depends only on
        ' the key's value and not on the order of the tests.
        If frmReport.selTree = "abt400" Then
            data400 = x
            Return
        End If

        If frmReport.selTree = "abt920" Then
            data920 = x
            Return
        End If

        If frmReport.selTree = "abt910" Then
            data910 = x
            Return
        End If

        If frmReport.selTree = "bensub" Then
            dataBensub = x
            Return
        End If

        ' The paysub key files into dataPaysub1, and RetrieveData reads that same field for
        ' paysub, so the pair stays matched.
        If frmReport.selTree = "paysub" Then
            dataPaysub1 = x
            Return
        End If

        If frmReport.selTree = "payslp" Then
            dataPayslp = x
            Return
        End If

        If frmReport.selTree = "pay500" Then
            dataPay500 = x
            Return
        End If

        If frmReport.selTree = "payshc" Then
            dataPayshc = x
            Return
        End If

        If frmReport.selTree = "pyrreq" Then
            dataPyrreq = x
            Return
        End If

        If frmReport.selTree = "bnrreq" Then
            dataBnrreq = x
            Return
        End If

        If frmReport.selTree = "bm0200" Then
            dataBm0200 = x
            Return
        End If

        If frmReport.selTree = "bm0210" Then
            dataBm0210 = x
            Return
        End If

        If frmReport.selTree = "bm0220" Then
            dataBm0220 = x
            Return
        End If

        If frmReport.selTree = "bm0230" Then
            dataBm0230 = x
            Return
        End If

        If frmReport.selTree = "bm0240" Then
            dataBm0240 = x
            Return
        End If

        If frmReport.selTree = "bm0250" Then
            dataBm0250 = x
            Return
        End If

        If frmReport.selTree = "bm0260" Then
            dataBm0260 = x
            Return
        End If

        If frmReport.selTree = "bm0270" Then
            dataBm0270 = x
            Return
        End If

        If frmReport.selTree = "bm0800" Then
            dataBm0800 = x
            Return
        End If

        If frmReport.selTree = "bm0810" Then
            dataBm0810 = x
            Return
        End If

        If frmReport.selTree = "bm0820" Then
            dataBm0820 = x
            Return
        End If

        If frmReport.selTree = "bm0830" Then
            dataBm0830 = x
            Return
        End If

        If frmReport.selTree = "bm0850" Then
            dataBm0850 = x
            Return
        End If

        If frmReport.selTree = "bm0900" Then
            dataBm0900 = x
            Return
        End If

        If frmReport.selTree = "bm0920" Then
            dataBm0920 = x
            Return
        End If

        If frmReport.selTree = "bmi010" Then
            dataBmi010 = x
            Return
        End If

        If frmReport.selTree = "bmi020" Then
            dataBmi020 = x
            Return
        End If


        If frmReport.selTree = "bmi100" Then
            dataBmi100 = x
            Return
        End If

        ' Both the sd and ld forms of this key write the same field, so saving under dedcsbld
        ' overwrites what was saved under dedcsbsd, and the reverse.
        If frmReport.selTree = "dedcsbsd" Or frmReport.selTree = "dedcsbld" Then
            dataDEDCSB = x
            Return
        End If

        If frmReport.selTree = "dedcsdsd" Or frmReport.selTree = "dedcsdld" Then
            dataDEDCSD = x
            Return
        End If

        If frmReport.selTree = "crdcai" Then
            dataCRDCAI = x
            Return
        End If

        If frmReport.selTree = "ded620sd" Or frmReport.selTree = "ded620ld" Then
            dataDED620 = x
            Return
        End If

        ' pay830sd and pay830ld are tested in separate blocks but both write dataPay830, so they
        ' share one slot exactly as the joined pairs do.
        If frmReport.selTree = "pay830sd" Then
            dataPay830 = x
            Return
        End If

        If frmReport.selTree = "pay830ld" Then
            dataPay830 = x
            Return
        End If

        If frmReport.selTree = "pay800sd" Or frmReport.selTree = "pay800ld" Then
            dataPay800 = x
            Return
        End If

        If frmReport.selTree = "pay833sd" Or frmReport.selTree = "pay833ld" Then
            dataPay833 = x
            Return
        End If

        If frmReport.selTree = "pay835sd" Or frmReport.selTree = "pay835ld" Then
            dataPay835 = x
            Return
        End If

        If frmReport.selTree = "pay836sd" Or frmReport.selTree = "pay836ld" Then
            dataPay836 = x
            Return
        End If

        If frmReport.selTree = "pcn300" Then
            dataPcn300 = x
            Return
        End If

        If frmReport.selTree = "pcn310" Then
            dataPcn310 = x
            Return
        End If

        If frmReport.selTree = "pcn510" Then
            dataPCN510 = x
            Return
        End If

        If frmReport.selTree = "pcn610" Then
            dataPCN610 = x
            Return
        End If

        If frmReport.selTree = "pcn900" Then
            dataPCN900 = x
            Return
        End If

        If frmReport.selTree = "vld010" Then
            dataVLD010 = x
            Return
        End If

        If frmReport.selTree = "vld011" Then
            dataVLD011 = x
            Return
        End If

        If frmReport.selTree = "vld015" Then
            dataVLD015 = x
            Return
        End If

        If frmReport.selTree = "paf100" Then
            dataPAF100 = x
            Return
        End If

        If frmReport.selTree = "paf300" Then
            dataPAF300 = x
            Return
        End If

        If frmReport.selTree = "paf305" Then
            dataPAF305 = x
            Return
        End If

        If frmReport.selTree = "pyrept" Then
            dataPYREPT = x
            Return
        End If

        ' Same shared-slot rule: a save under pay328ld replaces the options last saved under
        ' pay328sd.
        If frmReport.selTree = "pay328sd" Or frmReport.selTree = "pay328ld" Then
            dataPAY328 = x
            Return
        End If

        If frmReport.selTree = "pay329sd" Or frmReport.selTree = "pay329ld" Then
            dataPAY329 = x
            Return
        End If

        ' Both de6 keys file into dataDe6sub, and RetrieveData reads that field for both, so any
        ' rename must change the two methods together.
        If frmReport.selTree = "de6presd" Or frmReport.selTree = "de6preld" Then
            dataDe6sub = x
            Return
        End If

        ' crd132xd is the last key tested, and a key that reaches the end of the Sub leaves every
        ' field unchanged.
        If frmReport.selTree = "crd132xd" Then
            dataCRD132XD = x
            Return
        End If
    End Sub
    ''' <summary>
    ''' Returns the array last saved under the current frmReport.selTree by assigning to the
    ''' function name inside one ElseIf chain. Its key list and key-to-field mapping mirror
    ''' SaveData's. For example, with selTree set to pay833ld, an array saved earlier while selTree
    ''' was pay833sd is returned, because both keys read dataPay833. The caller receives the stored
    ''' reference, so changing its elements changes the saved options without another SaveData call.
    ''' </summary>
    Public Shared Function RetrieveData() As String()
        If frmReport.selTree = "abt400" Then
            RetrieveData = data400
        ElseIf frmReport.selTree = "abt910" Then
            RetrieveData = data910
        ElseIf frmReport.selTree = "abt920" Then
            RetrieveData = data920
        ElseIf frmReport.selTree = "bensub" Then
            RetrieveData = dataBensub
        ElseIf frmReport.selTree = "paysub" Then
            RetrieveData = dataPaysub1
        ElseIf frmReport.selTree = "payslp" Then
            RetrieveData = dataPayslp
        ElseIf frmReport.selTree = "pay500" Then
            RetrieveData = dataPay500
        ElseIf frmReport.selTree = "payshc" Then
            RetrieveData = dataPayshc
        ElseIf frmReport.selTree = "pyrreq" Then
            RetrieveData = dataPyrreq
        ElseIf frmReport.selTree = "bnrreq" Then
            RetrieveData = dataBnrreq
        ElseIf frmReport.selTree = "bm0200" Then
            RetrieveData = dataBm0200
        ElseIf frmReport.selTree = "bm0210" Then
            RetrieveData = dataBm0210
        ElseIf frmReport.selTree = "bm0220" Then
            RetrieveData = dataBm0220
        ElseIf frmReport.selTree = "bm0230" Then
            RetrieveData = dataBm0230
        ElseIf frmReport.selTree = "bm0240" Then
            RetrieveData = dataBm0240
        ElseIf frmReport.selTree = "bm0250" Then
            RetrieveData = dataBm0250
        ElseIf frmReport.selTree = "bm0260" Then
            RetrieveData = dataBm0260
        ElseIf frmReport.selTree = "bm0270" Then
            RetrieveData = dataBm0270
        ElseIf frmReport.selTree = "bm0800" Then
            RetrieveData = dataBm0800
        ElseIf frmReport.selTree = "bm0810" Then
            RetrieveData = dataBm0810
        ElseIf frmReport.selTree = "bm0820" Then
            RetrieveData = dataBm0820
        ElseIf frmReport.selTree = "bm0830" Then
            RetrieveData = dataBm0830
        ElseIf frmReport.selTree = "bm0850" Then
            RetrieveData = dataBm0850
        ElseIf frmReport.selTree = "bm0900" Then
            RetrieveData = dataBm0900
        ElseIf frmReport.selTree = "bm0920" Then
            RetrieveData = dataBm0920
        ElseIf frmReport.selTree = "bmi010" Then
            RetrieveData = dataBmi010
        ElseIf frmReport.selTree = "bmi020" Then
            RetrieveData = dataBmi020
        ElseIf frmReport.selTree = "bmi100" Then
            RetrieveData = dataBmi100
        ElseIf frmReport.selTree = "dedcsbsd" Or frmReport.selTree = "dedcsbld" Then
            RetrieveData = dataDEDCSB
        ElseIf frmReport.selTree = "dedcsdsd" Or frmReport.selTree = "dedcsdld" Then
            RetrieveData = dataDEDCSD
        ElseIf frmReport.selTree = "crdcai" Then
            RetrieveData = dataCRDCAI
        ElseIf frmReport.selTree = "ded620sd" Or frmReport.selTree = "ded620ld" Then
            RetrieveData = dataDED620
        ElseIf frmReport.selTree = "pay830sd" Then
            RetrieveData = dataPay830
        ElseIf frmReport.selTree = "pay830ld" Then
            RetrieveData = dataPay830
        ElseIf frmReport.selTree = "pay800sd" Or frmReport.selTree = "pay800ld" Then
            RetrieveData = dataPay800
        ElseIf frmReport.selTree = "pay833sd" Or frmReport.selTree = "pay833ld" Then
            RetrieveData = dataPay833
        ElseIf frmReport.selTree = "pay835sd" Or frmReport.selTree = "pay835ld" Then
            RetrieveData = dataPay835
        ElseIf frmReport.selTree = "pay836sd" Or frmReport.selTree = "pay836ld" Then
            RetrieveData = dataPay836
        ElseIf frmReport.selTree = "pcn300" Then
            RetrieveData = dataPcn300
        ElseIf frmReport.selTree = "pcn310" Then
            RetrieveData = dataPcn310
        ElseIf frmReport.selTree = "pcn510" Then
            RetrieveData = dataPCN510
        ElseIf frmReport.selTree = "pcn610" Then
            RetrieveData = dataPCN610
        ElseIf frmReport.selTree = "pcn900" Then
            RetrieveData = dataPCN900
        ElseIf frmReport.selTree = "vld010" Then
            RetrieveData = dataVLD010
        ElseIf frmReport.selTree = "vld011" Then
            RetrieveData = dataVLD011
        ElseIf frmReport.selTree = "vld015" Then
            RetrieveData = dataVLD015
        ElseIf frmReport.selTree = "paf100" Then
            RetrieveData = dataPAF100
        ElseIf frmReport.selTree = "paf300" Then
            RetrieveData = dataPAF300
        ElseIf frmReport.selTree = "paf305" Then
            RetrieveData = dataPAF305
        ElseIf frmReport.selTree = "pyrept" Then
            RetrieveData = dataPYREPT
        ElseIf frmReport.selTree = "pay328sd" Or frmReport.selTree = "pay328ld" Then
            RetrieveData = dataPAY328
        ElseIf frmReport.selTree = "pay329sd" Or frmReport.selTree = "pay329ld" Then
            RetrieveData = dataPAY329
        ElseIf frmReport.selTree = "de6presd" Or frmReport.selTree = "de6preld" Then
            RetrieveData = dataDe6sub
        ElseIf frmReport.selTree = "crd132xd" Then
            RetrieveData = dataCRD132XD
        Else
            RetrieveData = Nothing
        End If
    End Function
#End Region


#Region "Closing Routines"

    ''' <summary>
    ''' Both this menu item and the toolbar button below close the form through Me.Close, so the
    ''' form's normal FormClosing and FormClosed events run on either path, and a FormClosing
    ''' handler that cancels can stop either one.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub tlStrpBttnClose_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClose.Click
        Me.Close()
    End Sub

#End Region

#Region "About Information"
    ''' <summary>
    ''' Opens the About dialog from the TELTANORSystem library. Any exception thrown while launching
    ''' it is caught and discarded, so the click handler never passes an error on, and a failure
    ''' leaves the main form as it was with no message shown.
    ''' </summary>
    Private Sub tsmAbout_Click(sender As Object, e As EventArgs) Handles tsmAbout.Click
        Try
            TELTANORSystem.GUI.GlobalDialogs.TELTANORAbout.LaunchAbout()
        Catch ex As Exception
        End Try
    End Sub


    '------------------------------------------------------------
    '   The delgate
    '------------------------------------------------------------
    Private Delegate Sub UpdateAcctClassClipText(clipText As String)

#End Region
End Class
