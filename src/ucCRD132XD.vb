' Builds the input panel for the CRD132XD report and packs its fields into one fixed-width request
' string. On load the control shows the user's year, collects the CRD132XD security parameters,
' and turns the two-character district codes inside them into the district dropdown. Key filtering
' and month checks guard the entry boxes. The shared Send method later joins a positional header
' with GetData's field block, reading values through the frmReport.CRD132XD instance rather than
' through Me.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.MasterfileRetrievers
Imports TELTANORSystem.Databases.QSSCUSTM
Imports TELTANORSystem.Databases.PERPAY
Imports System.Text

Public Class ucCRD132xd
    Inherits System.Windows.Forms.UserControl
    'Declare usersec variables
    Friend usersecCRD132XD As String

    ''' <summary>
    ''' One DataSet holds the dropdown tables; only the Districts table is filled here.
    ''' </summary>
    Dim _dsDropDownLists As New DataSet("DropDownList")
    Dim _dtIncludeCancelled As DataTable = _dsDropDownLists.Tables.Add("Include")
    Dim _dtDistricts As DataTable = _dsDropDownLists.Tables.Add("Districts")

    ''' <summary>
    ''' Load all controls
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Display System Year
        qtxtYear.Text = TELTANORClass.UserYear

        'Get usersec data
        GetUserSec()

        'Fill Dropdown
        LoadDistrictDropdown()
    End Sub

    ''' <summary>
    ''' Get user security info
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetUserSec()
        Dim _USERSECDict As New Dictionary(Of String, IMasterfileRetriever) 'Holds records from masterfile
        Dim counter As KeyValuePair(Of String, IMasterfileRetriever)

        _USERSECDict = QSSXDSProxy.USERSECRequestAll(New USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, False)

        ' Reset before appending so a repeat call does not add onto the previous result.
        usersecCRD132XD = ""

        For Each counter In _USERSECDict
            ' Only records keyed CRD132XD count; each matching Parms value is sized to 70
            ' characters, so with several matches the string is their concatenation in dictionary
            ' order.
            If GetFixedLengthString(counter.Key.Trim, 8).Trim() = "CRD132XD" Then
                usersecCRD132XD += GetFixedLengthString(DirectCast(counter.Value, USERSEC256).Parms, 70)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Load and display Offline Districts
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDistrictDropdown()
        Dim _drDistrict As DataRow
        Dim _iCounter As Integer
        Dim _sDistNo As String = ""
        Dim _dvDistrict As DataView
        Dim _dtDistrict As DataTable

        With _dtDistricts
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            'Add blank row
            _drDistrict = .NewRow
            ' Two spaces key the all-districts entry; they sort ahead of any digit code, so this
            ' row stays first after the sort below and matches the SelectedValue set at the end.
            _drDistrict("Key") = "  "
            _drDistrict("Description") = "All Disticts"
            .Rows.Add(_drDistrict)

            For _iCounter = 1 To 20
                ' Reads 20 two-character codes at a stride of three, e.g. slot 3 starts at
                ' position 7; past the end of the string Mid returns an empty string, which the
                ' blank test skips.
                _sDistNo = Mid(usersecCRD132XD, ((_iCounter - 1) * 3) + 1, 2)

                If _sDistNo.Trim <> "" Then
                    _drDistrict = .NewRow
                    _drDistrict("Key") = _sDistNo
                    _drDistrict("Description") = _sDistNo

                    'Pull distric name
                    For Each counter In EntryPoint._DistrictDictionary
                        ' District numbers are zero-padded to two digits before comparing, so a
                        ' stored 5 matches code 05; with no match the description stays the bare
                        ' code.
                        If _sDistNo.Trim = DirectCast(counter.Value, DISTRICT).No.PadLeft(2, "0") Then
                            _drDistrict("Description") = _sDistNo & " - " & DirectCast(counter.Value, DISTRICT).Name
                            Exit For
                        End If
                    Next

                    .Rows.Add(_drDistrict)
                End If
            Next
        End With

        _dvDistrict = New DataView(_dtDistricts) With {.Sort = "Key"}
        ' Distinct is True, so a code listed twice with the same description appears only once in
        ' the bound table.
        _dtDistrict = _dvDistrict.ToTable("District", True, "Key", "Description")

        With qcmbDistrict
            .Clear()
            .DataSource = _dtDistrict
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Any error from selecting the blank entry is ignored.
            Try
                .SelectedValue = "  "
            Catch ex As Exception

            End Try
        End With
    End Sub


    ''' <summary>
    ''' Allow only digits and backspace
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub qtxtMonth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtMonth.KeyPress, qtxtRetCode.KeyPress
        ' Setting KeyChar to character zero discards the keystroke; only backspace and 0 through 9
        ' pass, so typing puts just digits in the month and return-code boxes.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If ((e.KeyChar < "0") Or (e.KeyChar > "9")) Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the request into msgSend. The header is "00", the district padded to 3, year to 4,
    ''' site to 4, then 37 spaces, 50 characters before the report id; PadLeft never shortens, so a
    ''' longer value would shift every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim _errrsva As String = "00"
        Dim _district As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim _year As String = TELTANORClass.UserYear.PadLeft(4, "0")   'use RTP year
        Dim _site As String = TELTANORClass.UserSite.PadLeft(4, "0")  'add this to pass the site
        Dim _rptid As String = "crd13xst.!pjsch.!pact         "
        Dim _future As String = ""
        Dim i As Integer

        'lets pad some spaces
        For i = 1 To 37
            _future = _future & " "
        Next

        ' Being Shared, this method has no Me, so field values come from the form's CRD132XD
        ' instance.
        Dim _input As String = frmReport.CRD132XD.GetData

        msgSend = _errrsva & _district & _year & _site & _future & _rptid & _input
    End Sub

    ''' <summary>
    ''' Each field passes through GetFixedLengthString with its own width, title 30, then district,
    ''' year, month and return code at 2 each, so the receiver can read them by position.
    ''' </summary>
    Private Function GetData() As String
        Dim _input As New StringBuilder(4000)

        With _input

            .Append(GetFixedLengthString(frmReport.CRD132XD.qtxtBxRpTitle.Text.ToString, 30, " ", True))             'Report Title
            .Append(GetFixedLengthString(frmReport.CRD132XD.qcmbDistrict.SelectedValue.ToString, 2, " ", False))
            .Append(GetFixedLengthString(frmReport.CRD132XD.qtxtYear.Text.ToString, 2, "0", False))
            .Append(GetFixedLengthString(frmReport.CRD132XD.qtxtMonth.Text.ToString, 2, "0", False))

            ' An empty return code is sent as two spaces rather than zero fill, keeping "none"
            ' distinct from 00.
            If frmReport.CRD132XD.qtxtRetCode.Text.ToString.Trim = "" Then
                .Append(Space(2))
            Else
                .Append(GetFixedLengthString(frmReport.CRD132XD.qtxtRetCode.Text.ToString, 2, "0", False))
            End If

        End With

        Return _input.ToString

    End Function

    ''' <summary>
    ''' Clear all user entered fields
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearField()
        ClearControls2(Me.Controls)

        'Display System Year
        qtxtYear.Text = TELTANORClass.UserYear
    End Sub

    ''' <summary>
    ''' Validate STRS Month
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub qtxtMonth_change(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtMonth.TextChanged
        ' Comparison is on strings padded to two places, e.g. 7 becomes 07 and passes while 00
        ' fails; a lone 0 is let through so typing a leading zero shows no error mid-entry.
        If ((qtxtMonth.Text.PadLeft(2, "0") < "01" Or qtxtMonth.Text.PadLeft(2, "0") > "99") And qtxtMonth.Text.Trim <> "" And qtxtMonth.Text <> "0") Then
            frmReport.DisplayMsg("Invalid STRS Reporting Month.  Valid values are '01' - '99'")
            qtxtMonth.Focus()
            Exit Sub
        Else
            frmReport.DisplayMsg("")
        End If
    End Sub

    Private Sub qtxtMonth_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtMonth.LostFocus
        ' Unlike the TextChanged check there is no exception for a lone 0, so leaving the box with
        ' just 0 (padded to 00) shows the error and returns focus to the month.
        If (((qtxtMonth.Text.PadLeft(2, "0") < "01") Or (qtxtMonth.Text.PadLeft(2, "0") > "99")) And qtxtMonth.Text.Trim <> "") Then
            frmReport.DisplayMsg("Invalid STRS Reporting Month.  Valid values are '01' - '99'")
            qtxtMonth.Focus()
            Exit Sub
        Else
            frmReport.DisplayMsg("")
        End If
    End Sub

End Class
