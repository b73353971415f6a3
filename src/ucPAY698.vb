' Report parameter panel that fills a print-mode drop-down, resets its inputs and builds a
' fixed-layout request string. Send joins a header of padded user values and a fixed program
' string to the parameter text that GetData reads from the frmReport.PAY698 instance, so that
' panel must already be loaded. ClearField and the Validated handler keep the mode defaulting to
' key "A".
Option Explicit On

Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ConstantsAndStructures.TELTANORStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetRestClients

Public Class ucPAY698
    Private _dtMode As New DataTable("_dtMode")

    ''' <summary>
    ''' The drop-down is filled before ClearField because ClearField sets the mode's SelectedValue,
    ''' which needs the bound table.
    ''' </summary>
    Private Sub ucSEN200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Get Default Values for Drop Downs
        LoadHardCodedDropDowns()
        UcMFVolDed1.lblEmployer.Text = "Vol Ded Range"
        UcMFVolDed1.Range = True
        ClearField()

    End Sub

    ''' <summary>
    ''' This adds the Key and Description columns to the same table on every call, so a second call
    ''' would fail on duplicate column names. It always returns an empty string.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        With _dtMode
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim dr As DataRow
            dr = .NewRow()
            dr("Key") = "A"
            dr("Description") = "1 Line"
            .Rows.Add(dr)
            dr = .NewRow()
            dr("Key") = "B"
            dr("Description") = "2 Lines/Short"
            .Rows.Add(dr)
            dr = .NewRow()
            dr("Key") = "C"
            dr("Description") = "2 Lines/Long"
            .Rows.Add(dr)
        End With
        qcmbMode.DataSource = _dtMode
        qcmbMode.ValueMember = "Key"
        qcmbMode.DisplayMember = "Description"
        qcmbMode.SelectedValue = "A"
        Return ""
    End Function

    ''' <summary>
    ''' For example, UserDiNo "7" becomes "007", followed by a 4-character year, a 4-character site,
    ''' 37 spaces, the 30-character program string and then the parameters. PadLeft never truncates,
    ''' so longer values widen the header.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim cc As String = "00"
        Dim uid As String = UserDiNo.PadLeft(3, "0")
        Dim yr As String = UserYear.PadLeft(4, "0")
        Dim site As String = UserSite.PadLeft(4, "0")
        Dim upc As String = "pay698st.!pjsch.!pact         "
        Dim spare As String = ""

        For i As Integer = 1 To 37
            spare = spare & " "
        Next

        Dim parms As String = frmReport.PAY698.GetData()
        msgSend = cc & uid & yr & site & spare & upc & parms


    End Sub
    ''' <summary>
    ''' The layout is the SSN mask item text, the one-character mode key, the title padded to 30
    ''' characters, the from and to dates as MMDDCCYY, eight pay names padded to 6 characters and
    ''' eight deduction values padded to 4. PadRight never truncates, so an overlong value shifts
    ''' every later field.
    ''' </summary>
    Private Function GetData() As String
        'Function to pull all the data needed; combine it and pad it appropriately

        Dim FullMessageCode As New System.Text.StringBuilder(4000)

        With frmReport.PAY698
            FullMessageCode.Append(.qcmbSSNMask.SelectedItem.ToString)
            FullMessageCode.Append(.qcmbMode.SelectedValue.ToString)
            FullMessageCode.Append(.qtxtBxRpTitle.Text.PadRight(30, " "))
            FullMessageCode.Append(getMMDDCCYYStringFromDate(qdtpFromDate.DateOnScreen))
            FullMessageCode.Append(getMMDDCCYYStringFromDate(qdtpToDate.DateOnScreen))

            Dim PayNameArray(8) As String
            ' GetValues must return at least eight entries, because the loops below index 0 to 7.
            PayNameArray = .UcMFPayName1.GetValues(True)

            For i As Integer = 0 To 7
                FullMessageCode.Append(PayNameArray(i).PadRight(6))
            Next

            PayNameArray = .UcMFVolDed1.GetValues(True)

            For i As Integer = 0 To 7
                FullMessageCode.Append(PayNameArray(i).PadRight(4))
            Next

        End With

        Return FullMessageCode.ToString()
    End Function

    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qdtpFromDate.ClearDate()
        qdtpToDate.ClearDate()
        qcmbMode.SelectedValue = "A"
        UcMFPayName1.ClearField()
        UcMFVolDed1.ClearField()
        qcmbSSNMask.SelectedIndex = 0
    End Sub

    Private Sub qcmbReportType_Validated(sender As Object, e As EventArgs) Handles qcmbMode.Validated
        ' With no selection the value would be Nothing, and GetData's ToString on it would throw,
        ' so "A" is restored.
        If qcmbMode.SelectedValue Is Nothing Then
            qcmbMode.SelectedValue = "A"
        End If
    End Sub

End Class
