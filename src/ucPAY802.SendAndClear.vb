' Builds the outgoing request message for this report screen and manages its inputs. Send puts a
' fixed-width header in front of the data from frmReport.PAY802.GetData. A district change reloads
' the employee list only when the district code differs from the cached one, and the SSN boxes
' accept only digits and backspace.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Extensions
Partial Public Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    Public Shared Sub Send(ByRef msgSend As String)
        Dim Version_Number As String = "00"
        Dim Taxonomy_Number As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim Fiscal_Year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim Site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim Form_Number As String = "pay802st.!pjsch.!pact         "
        Dim strData As String = frmReport.PAY802.GetData()
        ' Fields are left-padded to fixed widths, so a UserDiNo of "7" becomes "007"; PadLeft
        ' never truncates, so a longer value widens the header and shifts every later field.
        msgSend = Version_Number & Taxonomy_Number & Fiscal_Year & Site & Space(37) & Form_Number & strData
    End Sub
    Public Sub ClearField()
        Call ClearControls2(Me.Controls)
        ' These defaults are set after the general reset; setting SelectedIndex may fire the
        ' district handler.
        qcmbDistrict.SelectedIndex = intDistDef
        cmbEmployeeList.SelectedValue = ""
    End Sub

    Private Sub qcmbDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcmbDistrict.SelectedIndexChanged
        ' The district code is the item's first two characters; Substring throws on shorter item
        ' text.
        If strCurrentDistrict <> qcmbDistrict.SelectedItem.ToString().Substring(0, 2) Then
            Call GetEmployeeList(_MySocketProxy, qcmbDistrict.SelectedItem.ToString().Substring(0, 2), _
            TELTANORSystem.TELTANORNetBase.TELTANORClass.UserName)
            strCurrentDistrict = qcmbDistrict.SelectedItem.ToString().Substring(0, 2)
            With cmbEmployeeList
                .DataSource = _dtEmployeeList
                .ValueMember = "Value"
                .DisplayMember = "Description"
                .SelectedValue = ""
            End With
        End If
    End Sub

    Private Sub qtxtClassFrom1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtSSN20.KeyPress, qtxtSSN19.KeyPress, _
    qtxtSSN18.KeyPress, qtxtSSN17.KeyPress, qtxtSSN16.KeyPress, qtxtSSN15.KeyPress, qtxtSSN14.KeyPress, qtxtSSN13.KeyPress, qtxtSSN12.KeyPress, _
    qtxtSSN11.KeyPress, qtxtSSN10.KeyPress, qtxtSSN9.KeyPress, qtxtSSN8.KeyPress, qtxtSSN7.KeyPress, qtxtSSN6.KeyPress, qtxtSSN5.KeyPress, _
    qtxtSSN4.KeyPress, qtxtSSN3.KeyPress, qtxtSSN2.KeyPress, qtxtSSN1.KeyPress

        ' Code 8 is backspace; any other non-digit is replaced with Chr(0) so it is not inserted.
        If Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8) Then e.KeyChar = Chr(0)
    End Sub
#Region "Visual Basic Designer Code - DO NOT MODIFY!"
#End Region
End Class
