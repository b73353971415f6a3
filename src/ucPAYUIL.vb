' A user control that collects report parameters and packs them into one fixed-width string for
' sending. The parameters are an ID type, a frequency, up to 20 bargaining unit codes, eight
' deduction rows and an email address. Load fills the two combo boxes and seeds the first row, and
' ClearField puts the combos back to those defaults and blanks the text boxes. Send adds a header
' to the payload from GetData and returns the message through its ByRef argument. GetData reads
' the combos and email through My.Forms.frmReport.PAYUIL but finds the numbered text boxes through
' Me.Controls.
Imports System.Text
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

Public Class ucPAYUIL
    Private _dtDistrict As New DataTable
    Private holdLDistrictName As String
    Private Sub ucPAYUIL_Load(sender As Object, e As EventArgs) Handles Me.Load
        qbtnBargainingUnit.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbtnVolDed.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        LoadDropdown()
        ' Only the first bargaining unit and deduction row get starting values; rows 2 and up
        ' start empty.
        qtxtBU1.Text = "@@"
        qtxtDeduction1.Text = "4082"
        txtEmprMonPd1.Text = "10"
        txtNumOver1.Text = "50"
    End Sub
    ''' <summary>
    ''' Builds two small in-memory tables and binds them to the combos, with Code as the value and
    ''' Display as the text. Exceptions are swallowed, so a failure leaves that combo unbound.
    ''' </summary>
    Private Sub LoadDropdown()
        Try
            Dim idTypeTable As New DataTable("IDTypeCombo")
            Try
                idTypeTable.Clear()
                idTypeTable.Columns.Add("Code", GetType(String))
                idTypeTable.Columns.Add("Display", GetType(String))
                Dim NewRow As DataRow = idTypeTable.NewRow
                NewRow.Item("Code") = "E"
                NewRow.Item("Display") = "Employee ID"
                idTypeTable.Rows.Add(NewRow)

                NewRow = idTypeTable.NewRow
                NewRow.Item("Code") = "S"
                NewRow.Item("Display") = "SSN"
                idTypeTable.Rows.Add(NewRow)

            Catch ex As Exception
            End Try
            cboIDType.DataSource = idTypeTable
            cboIDType.DisplayMember = "Display"
            cboIDType.ValueMember = "Code"
            ' GetData calls SelectedValue.ToString, so setting a selection here means a value is
            ' there to read.
            cboIDType.SelectedValue = "E"
        Catch ex As Exception
        End Try
        Try
            Dim frequencyTable As New DataTable("FrequencyCombo")
            Try
                frequencyTable.Clear()
                frequencyTable.Columns.Add("Code", GetType(String))
                frequencyTable.Columns.Add("Display", GetType(String))
                Dim NewRow As DataRow
                ' Codes run from "01" to "12" (for example, 3 becomes "03"), which fills the
                ' two-character frequency field exactly.
                For i As Integer = 1 To 12
                    NewRow = frequencyTable.NewRow
                    NewRow.Item("Code") = i.ToString.PadLeft(2, "0"c)
                    NewRow.Item("Display") = i.ToString.PadLeft(2, "0"c)
                    frequencyTable.Rows.Add(NewRow)
                Next

            Catch ex As Exception
            End Try
            cboFrequency.DataSource = frequencyTable
            cboFrequency.DisplayMember = "Display"
            cboFrequency.ValueMember = "Code"
            cboFrequency.SelectedValue = "01"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Layout is 1 char ID type, 2 frequency, 20 × 2 bargaining units, 8 × 9 deduction groups and
    ''' 60 email, which comes to 175 chars. PadLeft and PadRight never cut text, so an over-long
    ''' entry widens its field and shifts every field after it.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New StringBuilder(4000)

        With My.Forms.frmReport.PAYUIL
            strData.Append(.cboIDType.SelectedValue.ToString.PadRight(1, " "c))
            strData.Append(.cboFrequency.SelectedValue.ToString.PadRight(2, " "c))

            ' Looping by index, not by control order, writes the fields in order 1 to 20. If no
            ' box has the name for an index, nothing is added for it.
            For i As Integer = 1 To 20
                For Each textboxtype As Control In Me.Controls
                    ' Only exact TELTANORTextBox instances are matched; a subclass would be
                    ' skipped and its field left at its default.
                    If textboxtype.GetType Is GetType(TELTANORTextBox) Then
                        Dim textbox As TELTANORTextBox = CType(textboxtype, TELTANORTextBox)
                        Try
                            If textbox.Name = "qtxtBU" & i Then
                                strData.Append(textbox.Text.Trim.ToString.PadRight(2, " "c))
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
            Next
            For i As Integer = 1 To 8
                ' These defaults keep each group at 9 chars when a box is missing. For example,
                ' deduction "82", 10 and 50 become "0082" + "10" + "50 ".
                Dim deductionnumber As String = "0000"
                Dim empMonPD As String = Space(2)
                Dim NumOver As String = Space(3)
                For Each textboxtype As Control In Me.Controls
                    If textboxtype.GetType Is GetType(TELTANORTextBox) Then
                        Dim textbox As TELTANORTextBox = CType(textboxtype, TELTANORTextBox)
                        Try
                            If textbox.Name = "qtxtDeduction" & i Then
                                ' The deduction number is zero-filled on the left, while the other
                                ' two fields are space-filled on the right.
                                deductionnumber = textbox.Text.Trim.ToString.PadLeft(4, "0"c)
                            End If
                            If textbox.Name = "txtEmprMonPd" & i Then
                                empMonPD = textbox.Text.Trim.ToString.PadRight(2, " "c)
                            End If
                            If textbox.Name = "txtNumOver" & i Then
                                NumOver = textbox.Text.Trim.ToString.PadRight(3, " "c)
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
                strData.Append(deductionnumber)
                strData.Append(empMonPD)
                strData.Append(NumOver)
            Next
            strData.Append(.txtEmail.Text.ToString.PadRight(60, " "c))
        End With
        Return strData.ToString
    End Function
    ''' <summary>
    ''' The header is "00", then UserDiNo padded to 3 digits, year to 4, site to 4 (site "12"
    ''' becomes "0012"), then 37 spaces and the fixed destination literal, followed by the GetData
    ''' payload.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim bMessageType As String = "00"
        Dim Dino As String = TELTANORClass.UserDiNo
        Dino = Dino.PadLeft(3, "0"c)
        Dim year As String = TELTANORClass.UserYear
        year = year.PadLeft(4, "0"c)
        Dim site As String = TELTANORClass.UserSite
        site = site.PadLeft(4, "0"c)
        Dim bDest As String = "payuilst.!pjsch.!pact         "
        Dim bdata As String = My.Forms.frmReport.PAYUIL.GetData

        'Build Message
        msgSend = bMessageType & Dino & year & site & Space(37) & bDest & bdata

    End Sub
    ''' <summary>
    ''' Does not bring back the first-row values that Load seeded, so a cleared form differs from a
    ''' freshly loaded one.
    ''' </summary>
    Public Sub ClearField()
        Try
            cboIDType.SelectedValue = "E"
            cboFrequency.SelectedValue = "01"

            For Each ctrl As Control In Me.Controls
                If ctrl.GetType Is GetType(TELTANORTextBox) Then
                    Dim tb As TELTANORTextBox = CType(ctrl, TELTANORTextBox)
                    tb.Text = ""
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub qbtnBargainingUnit_Click(sender As Object, e As EventArgs) Handles qbtnBargainingUnit.Click
        ' Opens the selector without blocking and passes the first six chars of frmReport.selTree;
        ' Substring throws if selTree is shorter than six.
        Dim ofrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "") With {._frmReport = My.Forms.frmReport}
        ofrmMaster.Show()
    End Sub
    Private Sub qbtnVolDed_Click(sender As Object, e As EventArgs) Handles qbtnVolDed.Click
        Dim ofrmMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "deductions", "") With {._frmReport = My.Forms.frmReport}
        ofrmMaster.Show()
    End Sub
End Class
