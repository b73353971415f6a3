' Prepares the reprint control when it loads. It reads user security first, fills thirty pairs of
' pay combo boxes, then uses the report tree selection (pyrreq or bnrreq) to pick a security
' string. That string is split into a control file, a district flag, a default district and an SSN
' mask default, and the form closes if the required record is not found. The district list, the ID
' field layout and the other selectors are then set from those values, and the handler ends by
' setting fromPage and calling GetServerData.
Imports RalviDor.QSSNETSHARED
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy

Partial Public Class ucReprint
    Inherits System.Windows.Forms.UserControl

    'globals


    Private Sub ucReprint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set tabpages transparent
        qtbCntrlReprint.TabPages(0).BackColor = Color.Transparent
        qtbCntrlReprint.TabPages(1).BackColor = Color.Transparent
        qtbCntrlReprint.Height = 580

        GetUserSec()

        ' Populate combo boxes
        Dim i As Integer
        Dim k As Integer

        For i = 1 To 30
            For k = 25 To 30
                ' Each box from suffix 1 to 30 in both group boxes gets the six items "25" through
                ' "30".
                CType(qgrpBxPay322.Controls("qcmbBx322_" & i.ToString), TELTANORComboBox).AddItem(k.ToString)
                CType(qgrpBxPay320.Controls("qcmbBx320_" & i.ToString), TELTANORComboBox).AddItem(k.ToString)
            Next k
        Next i

        Select Case frmReport.selTree
            Case "pyrreq"
                If Not booPYRREQUsersecFound Then
                    MessageBox.Show("The required PYRREQ usersec is not setup.", "Reprint Payroll Reports ( PYRREQ )")
                    frmReport.Close()
                    Return
                End If

                ' The security string is laid out as characters 0-29 for the control file, 30 for
                ' the flag, 31-32 for the default district and 33 for the mask, so it must be at
                ' least 34 characters long or Substring throws.
                Me.userSecDiSelectFlag = Me.userSecDiSelect.Substring(30, 1) ' A = (ALL) L = (Limited) S = (Single) others not allowed
                Me.userSecControlFile = Me.userSecDiSelect.Substring(0, 30)
                Me.userSecDiDefault = Me.userSecDiSelect.Substring(31, 2)
                Me.userSecSSNMaskDefault = Me.userSecDiSelect.Substring(33, 1)


                Try
                    ' A saved value that does not convert to Boolean lands in the Catch, which
                    ' leaves the box unchecked.
                    Me.qchkInterpretDate.Checked = CType(SettingValue("GENERAL", "PYRREQChk", "False"), Boolean)
                Catch ex As Exception
                    Me.qchkInterpretDate.Checked = False
                End Try

            Case "bnrreq"
                If Not booBNRREQUsersecFound Then
                    MessageBox.Show("The required BNRREQ usersec is not setup.", "Reprint Non-Pay Benefit Payroll Reports ( BNRREQ )")
                    frmReport.Close()
                    Return
                End If

                ' This uses the same character layout as the PYRREQ branch, read from the BNRREQ
                ' string.
                Me.userSecDiSelectFlag = Me.userSecBnrreq.Substring(30, 1) ' A = (ALL) L = (Limited) S = (Single) others not allowed
                Me.userSecControlFile = Me.userSecBnrreq.Substring(0, 30)
                Me.userSecDiDefault = Me.userSecBnrreq.Substring(31, 2)
                Me.userSecSSNMaskDefault = Me.userSecBnrreq.Substring(33, 1)

                Try
                    Me.qchkInterpretDate.Checked = CType(SettingValue("GENERAL", "BNRREQChk", "False"), Boolean)
                Catch ex As Exception
                    Me.qchkInterpretDate.Checked = False
                End Try

        End Select

        ' For the QDBI data type the ID box takes up to 8 characters, and the checkbox is moved
        ' left to match the narrower box.
        If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
            qtxtBxId.MaxLength = 8
            qtxtBxId.Width = 67
            qchkInterpretDate.Left = 191
            qlblDate.Text = "Payroll Save Date/ID"
        End If

        ' Populate district list
        qcmbBxDis.Items.Add("Select One ...")
        ' Only a flag other than S adds "All Districts", so for flag A that entry sits at index 1.
        If userSecDiSelectFlag <> "S" Then
            qcmbBxDis.Items.Add("All Districts")
        End If
        PopulateDis()

        qcmbBxDis.SelectedIndex = 0
        qcmbBxSort.SelectedIndex = 0

        If userSecDiSelectFlag = "A" Then
            qcmbBxDis.SelectedIndex = 1
            qcmbBxDis.Editable = False
        ElseIf userSecDiSelectFlag = "L" Then
            For count = 0 To arrayDisName.Length - 1
                ' The first two characters of each district entry are compared as the district
                ' number, and Nothing entries are skipped. For L the user's own district is
                ' selected and the box is locked.
                If arrayDisName(count) IsNot Nothing AndAlso arrayDisName(count).Substring(0, 2) = TELTANORClass.UserDiNo Then
                    qcmbBxDis.SelectedItem = arrayDisName(count)
                    qcmbBxDis.Editable = False
                End If
            Next
        Else
            For count = 0 To arrayDisName.Length - 1
                ' Any other flag, S included, only preselects the default district and leaves the
                ' box editable. If nothing matches, "Select One ..." stays selected.
                If arrayDisName(count) IsNot Nothing AndAlso arrayDisName(count).Substring(0, 2) = userSecDiDefault Then
                    qcmbBxDis.SelectedItem = arrayDisName(count)
                End If
            Next
        End If

        qcmbBx280.SelectedIndex = 0
        qcmbBx282.SelectedIndex = 0

        For i = 1 To 30
            CType(qgrpBxPay320.Controls("qcmbBx320_" & i.ToString), TELTANORComboBox).SelectedIndex = 0
        Next i

        For i = 1 To 30
            CType(qgrpBxPay322.Controls("qcmbBx322_" & i.ToString), TELTANORComboBox).SelectedIndex = 0
        Next i

        qrdBttnTotalN.Checked = True
        qrdBttnDetailY.Checked = True

        qcmbBxSsnMask.SelectedIndex = 0
        ' A blank mask default keeps the first item. Otherwise the upper-cased letter is selected.
        If userSecSSNMaskDefault.Trim() <> "" Then
            qcmbBxSsnMask.SelectedItem = userSecSSNMaskDefault.ToString().ToUpper()
        End If

        If frmMain.saveClickPyrreq = False Then frmMain.loadClick = False

        fromPage = 3
        Call GetServerData()
    End Sub
End Class
