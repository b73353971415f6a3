''' <summary>
''' A user control that collects report parameters and turns them into a fixed-width request
''' message. On load it fills the mode and selection combo boxes from in-memory key/description
''' tables, clears the fields, and then takes the year from the user session. The shared Send method
''' builds a header from the message type, zero-padded DI, year and site, a 37-space filler and a
''' transaction string, then appends GetData's output. GetData reads the controls of the
''' frmReport.PPR901 instance. ClearField and the Validated handler put the combos back to their
''' defaults.
''' </summary>
Public Class ucPPR901
    Private _dtMode As New DataTable("_dtMode")     ''' Hard coded drop down list
    Private _dtSelect As New DataTable("_dtSelect") ''' Hard coded drop down list
    Private Sub ucSEN200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
        ClearField()

        ' This runs after ClearField because ClearField blanks qtxtFY; in the other order the year
        ' would end up empty.
        qtxtFY.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
    End Sub

    ''' <summary>
    ''' Each combo shows Description but returns Key, so GetData writes one character per choice.
    ''' The function always returns an empty string.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String

        With _dtMode
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim R1 As DataRow
            R1 = .NewRow
            R1("Key") = "N" : R1("Description") = "Report Only"
            .Rows.Add(R1)
            R1 = .NewRow
            R1("Key") = "Y" : R1("Description") = "Update and Report"
            .Rows.Add(R1)
            qcmbMode.DataSource = _dtMode
            qcmbMode.ValueMember = "Key"
            qcmbMode.DisplayMember = "Description"
            qcmbMode.SelectedValue = "N"
        End With

        With _dtSelect
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim R1 As DataRow
            R1 = .NewRow
            R1("Key") = "A" : R1("Description") = "Active Only - Eliminate terminated employess"
            .Rows.Add(R1)
            R1 = .NewRow
            R1("Key") = "L" : R1("Description") = "All"
            .Rows.Add(R1)
            qcmbSelect.DataSource = _dtSelect
            qcmbSelect.ValueMember = "Key"
            qcmbSelect.DisplayMember = "Description"
            qcmbSelect.SelectedValue = "A"
        End With

        Return ""

    End Function


    ''' <summary>
    ''' The result is passed back through msgSend. PadLeft only widens a value, so DI "7" becomes
    ''' "007", but a longer value keeps its length and shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Integer
        Dim sMsgType As String = "00"
        Dim sDI As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim sYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0")
        Dim sSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")

        Dim sTran As String = "ppr901st.!pjsch.!pact         "

        Dim sFiller As String = ""
        For i = 1 To 37
            sFiller = sFiller & " "
        Next

        ' This takes the field data from frmReport.PPR901, not from the instance that calls Send.
        Dim sDataHeader As String = frmReport.PPR901.GetData()

        msgSend = sMsgType & sDI & sYear & sSite & sFiller & sTran & sDataHeader

    End Sub

    ''' <summary>
    ''' The fields are laid out in order as title (30), bargaining unit (2), mode (1), select (1),
    ''' year (at least 2) and effective date (6). PadRight does not truncate, so a title longer than
    ''' 30 characters shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim sbReport As New System.Text.StringBuilder(4000)
        With frmReport.PPR901

            sbReport.Append(.qtxtBxRpTitle.Text.PadRight(30, " "))       'Report Title 

            Dim strMFBargainingUnit(5) As String
            strMFBargainingUnit = .UcMFBargainingUnit1.GetValues(True)
            sbReport.Append(strMFBargainingUnit(0).PadRight(2, " "))     'Bargaining unit

            sbReport.Append(.qcmbMode.SelectedValue.ToString)   'Mode Y or N
            sbReport.Append(.qcmbSelect.SelectedValue.ToString) 'Select active or all

            ' A year of "5" becomes "05", while "2024" stays four characters.
            sbReport.Append(.qtxtFY.Text.PadLeft(2, "0"))   'Year

            ' An invalid or zero date becomes six spaces; a valid date of 3 March 2024 becomes
            ' "030324".
            If IsDate(.qdtpEffectiveDate.DateOnScreen) Then
                If Not isZeroDate(.qdtpEffectiveDate.DateOnScreen) Then
                    sbReport.Append(.qdtpEffectiveDate.DateOnScreen.ToString("MMddyy"))
                Else
                    sbReport.Append(Space(6))
                End If
            Else
                sbReport.Append(Space(6))
            End If

        End With

        Return sbReport.ToString

    End Function


    ''' <summary>
    ''' This restores the same defaults that Load sets.
    ''' </summary>
    Public Sub ClearField()

        qtxtFY.Text = ""
        qtxtBxRpTitle.Text = ""
        qdtpEffectiveDate.ClearDate()
        qcmbMode.SelectedValue = "N"
        qcmbSelect.SelectedValue = "A"

        UcMFBargainingUnit1.ClearField()

    End Sub

    ''' <summary>
    ''' If the mode ends up with no value, it falls back to "N" (Report Only).
    ''' </summary>
    Private Sub qcmbReportType_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbMode.Validated
        If qcmbMode.SelectedValue Is Nothing Then
            qcmbMode.SelectedValue = "N"
        End If
    End Sub
End Class
