' Builds a UserControl that collects report criteria: job codes, bargaining units, employee types,
' report codes, date ranges, sort and print options. It serializes them into one fixed-width
' message for sending. On Load, the drop-down tables are filled and bound before the fields are
' cleared to their defaults. GetData reads the controls into fixed-width fields, and the shared
' Send method puts a header in front of that text. The bargaining-unit button passes the current
' entries to a master-file lookup form and records the lookup kind in the shared _LookupType.
#Region "Imports"

Imports RalviDor.modGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports System
Imports System.Text
Imports System.Data

#End Region

Partial Public Class UcSEN100
    Inherits System.Windows.Forms.UserControl

#Region "Controls"

#End Region

#Region "Enums/Constants/Variables"

    ''' <summary>
    ''' Holds the most recent lookup form; WithEvents lets Handles-clause handlers follow whichever
    ''' instance is assigned here.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2

#End Region

#Region "User Control"

#Region "Control event processosrs"

    Private Sub UcSEN100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Tables must be bound before ClearField runs, so that the keys it selects ("S", "N", "S",
        ' "Y") already exist in each combo's data source.
        LoadDropDowns()
        ClearField()

        BtnBargUnit.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        BtnEmpType.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        BtnReportCode.Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' Buttons are found by name in Me.Controls only, so BtnJC1 through BtnJC10 must be direct
        ' children of this control, or CType yields Nothing and the Image assignment throws.
        For i As Integer = 1 To 10
            Dim ctlName As String = "BtnJC" & i.ToString
            CType(Me.Controls(ctlName), Windows.Forms.Button).Image = GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        Next

    End Sub

    Private Sub LoadDropDowns()
        ' Columns and rows are cleared first so that a second call rebuilds each table rather than
        ' adding duplicate columns or rows.
        With dtSortBy
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim NewRow As DataRow
            NewRow = .NewRow()
            NewRow("Key") = "S"
            NewRow("Description") = "Start Date"

            .Rows.Add(NewRow)

            NewRow = .NewRow()
            NewRow("Key") = "T"
            NewRow("Description") = "TotalDays"

            .Rows.Add(NewRow)
        End With

        ' ValueMember is the one-letter key that GetData later writes into the message;
        ' DisplayMember is only what the user sees.
        With CboSortBy
            .DataSource = dtSortBy
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "S"
        End With

        With dtIncludeTerm
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim NewRow As DataRow
            NewRow = .NewRow()
            NewRow("Key") = "Y"
            NewRow("Description") = "Yes"

            .Rows.Add(NewRow)

            NewRow = .NewRow()
            NewRow("Key") = "N"
            NewRow("Description") = "No"

            .Rows.Add(NewRow)

        End With

        With CboIncludeTerm
            .DataSource = dtIncludeTerm
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "N"
        End With

        With dtReportType
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim NewRow As DataRow
            NewRow = .NewRow()
            NewRow("Key") = "D"
            NewRow("Description") = "Detail"

            .Rows.Add(NewRow)

            NewRow = .NewRow()
            NewRow("Key") = "S"
            NewRow("Description") = "Summary"

            .Rows.Add(NewRow)

        End With

        With CboReportType
            .DataSource = dtReportType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "S"
        End With

        With dtPrint
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim NewRow As DataRow
            NewRow = .NewRow()
            NewRow("Key") = "Y"
            NewRow("Description") = "Yes"

            .Rows.Add(NewRow)

            NewRow = .NewRow()
            NewRow("Key") = "N"
            NewRow("Description") = "No"

            .Rows.Add(NewRow)

        End With

        With CboPrint
            .DataSource = dtPrint
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "Y"
        End With

    End Sub

    ''' <summary>
    ''' Returns the criteria as concatenated fixed-width fields. The width arguments add up to 311
    ''' characters: title 30, job codes 5×(6+5×6)=180, three ten-slot code groups of 20 each, four
    ''' dates of 8, days 4, then five one-character flags. Most fields are read through
    ''' frmReport.SEN100, but Me.Controls lookups, TxtDaysCont and TxtSSNMask are read from this
    ''' instance.
    ''' </summary>
    Private Function GetData() As String

        Dim sb As StringBuilder = New StringBuilder(4000)

        With frmReport.SEN100

            sb.Append(GetFixedLengthString(.TxtReportTitle.Text, 30))

            ' Each of the five groups writes its head code TxtJobCode{i} and then its five
            ' sub-codes TxtJobCode{i}{j}; for example, i=2 reads TxtJobCode2 and then TxtJobCode21
            ' to TxtJobCode25.
            For i As Integer = 1 To 5
                Dim ctlName1 As String = "TxtJobCode" & i.ToString
                Dim txt1 As Windows.Forms.TextBox = CType(Me.Controls(ctlName1), Windows.Forms.TextBox)
                If txt1.Text.Trim <> "" Then
                    sb.Append(GetFixedLengthString(txt1.Text, 6, "0", False))
                Else
                    ' A blank entry is emitted as raw spaces and bypasses the "0" fill argument,
                    ' so an empty slot stays blank rather than becoming zeros.
                    sb.Append(Space(6))
                End If

                For j As Integer = 1 To 5
                    Dim ctlName2 As String = "TxtJobCode" & i.ToString & j.ToString
                    Dim txt2 As Windows.Forms.TextBox = CType(Me.Controls(ctlName2), Windows.Forms.TextBox)
                    If txt2.Text.Trim <> "" Then
                        sb.Append(GetFixedLengthString(txt2.Text, 6, "0", False))
                    Else
                        sb.Append(Space(6))
                    End If
                Next
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtBU" & i.ToString
                Dim txt As Windows.Forms.TextBox = CType(Me.Controls(ctlName), Windows.Forms.TextBox)
                If txt.Text.Trim <> "" Then
                    sb.Append(GetFixedLengthString(txt.Text, 2, "0", False))
                Else
                    sb.Append(Space(2))
                End If
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtEmpType" & i.ToString
                Dim txt As Windows.Forms.TextBox = CType(Me.Controls(ctlName), Windows.Forms.TextBox)
                ' Unlike the neighbouring groups, employee types have no blank check and no "0"
                ' fill argument; every slot goes through the two-argument call.
                sb.Append(GetFixedLengthString(txt.Text, 2))
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtRC" & i.ToString
                Dim txt As Windows.Forms.TextBox = CType(Me.Controls(ctlName), Windows.Forms.TextBox)
                If txt.Text.Trim <> "" Then
                    sb.Append(GetFixedLengthString(txt.Text, 2, "0", False))
                Else
                    sb.Append(Space(2))
                End If
            Next

            ' Dates are converted to CCYYMMDD text, which gives eight characters per date,
            ' matching the width of 8.
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpExtDateFrom.DateOnScreen), 8))
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpExtDateTo.DateOnScreen), 8))
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpRptDateFrom.DateOnScreen), 8))
            sb.Append(GetFixedLengthString(getCCYYMMDDStringFromDate(.DtpRptDateTo.DateOnScreen), 8))

            If TxtDaysCont.Text.Trim <> "" Then
                sb.Append(GetFixedLengthString(TxtDaysCont.Text, 4, "0", False))
            Else
                sb.Append(Space(4))
            End If

            ' SelectedValue.ToString requires a selection; the defaults set in LoadDropDowns and
            ' ClearField keep each combo holding one of its keys.
            sb.Append(GetFixedLengthString(.CboSortBy.SelectedValue.ToString, 1))
            sb.Append(GetFixedLengthString(.CboIncludeTerm.SelectedValue.ToString, 1))
            sb.Append(GetFixedLengthString(.CboReportType.SelectedValue.ToString, 1))
            sb.Append(GetFixedLengthString(.CboPrint.SelectedValue.ToString, 1))
            sb.Append(GetFixedLengthString(TxtSSNMask.Text, 1, "0", False))

        End With

        Return sb.ToString

    End Function

    ''' <summary>
    ''' Writes the result into the ByRef argument. The header is "00", then UserDiNo, UserYear and
    ''' UserSite left-padded with zeros to 3, 4 and 4, then 37 spaces and a 30-character literal.
    ''' For example, UserDiNo "7" becomes "007". PadLeft never truncates, so a longer value would
    ''' shift every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim prog1 As String = "00"
        Dim prog2 As String = UserDiNo.PadLeft(3, "0"c)
        Dim prog3 As String = UserYear.PadLeft(4, "0"c)
        Dim prog4 As String = UserSite.PadLeft(4, "0"c)
        Dim prog6 As String = "sen100st.!pjsch.!pact         "
        ' The body comes from the frmReport.SEN100 instance, because a Shared method has no Me of
        ' its own.
        Dim prog7 As String = frmReport.SEN100.GetData

        msgSend = prog1 & prog2 & prog3 & prog4 & Space(37) & prog6 & prog7
    End Sub

    ''' <summary>
    ''' Restores the same defaults that LoadDropDowns selects, so a cleared form produces the same
    ''' flags as a freshly loaded one.
    ''' </summary>
    Public Sub ClearField()

        Try
            TxtReportTitle.Text = ""

            For i As Integer = 1 To 5
                Dim ctlName1 As String = "TxtJobCode" & i.ToString
                CType(Me.Controls(ctlName1), Windows.Forms.TextBox).Text = ""

                For j As Integer = 1 To 5
                    Dim ctlName2 As String = "TxtJobCode" & i.ToString & j.ToString
                    CType(Me.Controls(ctlName2), Windows.Forms.TextBox).Text = ""
                Next
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtBU" & i.ToString
                CType(Me.Controls(ctlName), Windows.Forms.TextBox).Text = ""
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtEmpType" & i.ToString
                CType(Me.Controls(ctlName), Windows.Forms.TextBox).Text = ""
            Next

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtRC" & i.ToString
                CType(Me.Controls(ctlName), Windows.Forms.TextBox).Text = ""
            Next

            DtpExtDateFrom.ClearDate()
            DtpExtDateTo.ClearDate()
            DtpRptDateFrom.ClearDate()
            DtpRptDateTo.ClearDate()
            TxtDaysCont.Text = ""

            CboSortBy.SelectedValue = "S"
            CboIncludeTerm.SelectedValue = "N"
            CboReportType.SelectedValue = "S"
            CboPrint.SelectedValue = "Y"
            ' The mask field gets "0" rather than blank because GetData writes it as a single
            ' zero-filled character.
            TxtSSNMask.Text = "0"

        Catch ex As Exception
            ' Exceptions are rethrown unchanged, so a missing named control surfaces to the
            ' caller, including UcSEN100_Load.
            Throw
        End Try

    End Sub

    Private Sub BtnBargUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBargUnit.Click
        ' The previous lookup kind is kept so that it can be restored if building or showing the
        ' lookup fails.
        Dim prevLookupType As String = _LookupType
        Try

            ' Declared with upper bound 9, this gives ten slots, indexes 0 to 9, filled from
            ' TxtBU1 to TxtBU10 through i - 1.
            Dim arrCriteria(9) As String

            For i As Integer = 1 To 10
                Dim ctlName As String = "TxtBU" & i.ToString
                Dim cntl As Windows.Forms.TextBox = CType(Me.Controls(ctlName), Windows.Forms.TextBox)
                arrCriteria(i - 1) = cntl.Text.ToString
            Next

            ' The lookup kind is set before the form appears, so it is already in place while the
            ' lookup is open.
            _LookupType = "BU"

            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.BargainingUnit, 10, arrCriteria, "")

            ' Show is modeless, so this method returns at once while the lookup stays open.
            MasterFileLookup.Show()

        Catch ex As Exception
            _LookupType = prevLookupType
            Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#End Region

End Class
