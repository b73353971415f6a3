''' <summary>
''' Collects report parameters for a batch job and turns them into one fixed-position text message.
''' The Load handler calls LoadHardCodedDropDowns once to bind every combo to a fixed in-memory
''' table. GetData reads the controls of the shared frmReport.BM0400 instance rather than Me. The
''' Shared Send puts a user and site header in front of that data. ClearField restores the
''' selections that loading sets.
''' </summary>
Public Class ucBM0400

    ''' <summary>
    ''' Each combo gets its own table so the three Yes/No lists do not share a binding position; all
    ''' but dtYesNo1 are replaced by clones or copies when the drop-downs load.
    ''' </summary>
    Private dtYesNo1 As New DataTable("dtYesNo1")
    Private dtYesNo2 As New DataTable("dtYesNo2")
    Private dtYesNo3 As New DataTable("dtYesNo3")
    Private dtRunMode As New DataTable("dtRunMode")
    Private dtPackageRules As New DataTable("dtPackageRules")
    Private dtAmountRules As New DataTable("dtAmountRules")

    ''' <summary>
    ''' Dates start empty and the SSN mask starts on its first entry, which GetData sends as a
    ''' blank.
    ''' </summary>
    Private Sub ucBM0200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        qdtpElectionDate.ClearDate()
        qdtpPostDate.ClearDate()
        qdtpDeactiveDate.ClearDate()
        UcMFPackageCode1.Title = "$USR Package Code:"
        qcmbBxSsnMask.SelectedIndex = 0
        LoadHardCodedDropDowns()
    End Sub

    ''' <summary>
    ''' Columns are added to dtYesNo1 without any check, so this must run only once per control; a
    ''' second call would fail on the duplicate column names.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With dtYesNo1
            .Columns.Add("Value")
            .Columns.Add("Desc")
        End With
        ' Clone takes only the two-column schema, and it runs before any row is added, so these
        ' three tables start empty and get their own rows below.
        dtRunMode = dtYesNo1.Clone
        dtPackageRules = dtYesNo1.Clone
        dtAmountRules = dtYesNo1.Clone

        Dim r As DataRow
        r = dtYesNo1.NewRow
        r.Item("Value") = " "
        r.Item("Desc") = " "
        dtYesNo1.Rows.Add(r)
        r = dtYesNo1.NewRow
        r.Item("Value") = "Y"
        r.Item("Desc") = "Yes"
        dtYesNo1.Rows.Add(r)
        r = dtYesNo1.NewRow
        r.Item("Value") = "N"
        r.Item("Desc") = "No"
        dtYesNo1.Rows.Add(r)

        ' Copy takes schema and rows, giving three separate blank/Y/N tables; binding one table to
        ' several combos would make them share a CurrencyManager and change selection together.
        dtYesNo2 = dtYesNo1.Copy
        dtYesNo3 = dtYesNo1.Copy

        With dtRunMode
            r = .NewRow
            r.Item("Value") = "1"
            r.Item("Desc") = "1 - Report Only (no update)"
            .Rows.Add(r)

            r = .NewRow
            r.Item("Value") = "2"
            r.Item("Desc") = "2 - Update Open Enrollment Plan Coverage / Report"
            .Rows.Add(r)
        End With

        With dtPackageRules
            r = .NewRow
            r.Item("Value") = "1"
            r.Item("Desc") = "1 - Package Defaults"
            .Rows.Add(r)

            r = .NewRow
            r.Item("Value") = "2"
            r.Item("Desc") = "2 - Supplement"
            .Rows.Add(r)

            r = .NewRow
            r.Item("Value") = "3"
            r.Item("Desc") = "3 - Override"
            .Rows.Add(r)
        End With

        With dtAmountRules
            Dim rr As DataRow = .NewRow()
            rr.Item("Value") = " "
            rr.Item("Desc") = " "
            .Rows.Add(rr)

            rr = .NewRow()
            rr.Item("Value") = "D"
            rr.Item("Desc") = "Dynamic"
            .Rows.Add(rr)

            rr = .NewRow()
            rr.Item("Value") = "F"
            rr.Item("Desc") = "Frozen"
            .Rows.Add(rr)

            rr = .NewRow()
            rr.Item("Value") = "L"
            rr.Item("Desc") = "Locked"
            .Rows.Add(rr)

            rr = .NewRow()
            rr.Item("Value") = "O"
            rr.Item("Desc") = "Override"
            .Rows.Add(rr)
        End With

        ' ValueMember is set before SelectedValue so the preset "1" is matched against the Value
        ' column rather than against the row objects.
        With qcmbMode
            .DataSource = dtRunMode
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        With qcmbRulesFlag
            .DataSource = dtPackageRules
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        With qcmbAmountRule
            .DataSource = dtAmountRules
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbSection125
            .DataSource = dtYesNo1
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbPrimary
            .DataSource = dtYesNo2
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbCobra
            .DataSource = dtYesNo3
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

    End Sub

    ''' <summary>
    ''' Fields are appended in a fixed order with no separators, so each must keep its width;
    ''' PadRight only pads, so a title longer than 30 characters pushes every later field to the
    ''' right.
    ''' </summary>
    Private Function GetData() As String
        Dim sbResult As New System.Text.StringBuilder

        ' Values come from the form's BM0400 instance, not from Me, so they reflect whichever
        ' control that form holds.
        With frmReport.BM0400
            '1. report title         char(30)    
            sbResult.Append(.qtxtBxRpTitle.Text.PadRight(30))

            '2. run mode               char(1) 
            sbResult.Append(.qcmbMode.SelectedValue.ToString)

            '3. SSN mask               char(1) 
            If .qcmbBxSsnMask.SelectedIndex = 0 Then
                ' The first mask entry stands for no mask and is sent as one space; any other
                ' entry is appended through its ToString.
                sbResult.Append(" ")
            Else
                sbResult.Append(.qcmbBxSsnMask.SelectedItem)
            End If

            '4. Election Date         char(8) ccyymmdd    
            sbResult.Append(getCCYYMMDDStringFromDate(.qdtpElectionDate.DateOnScreen))

            '5. spacesCHAR(2)
            sbResult.Append(Space(2))

            '6. Post date         char(8) ccyymmdd    
            sbResult.Append(getCCYYMMDDStringFromDate(.qdtpPostDate.DateOnScreen))

            '7. spaces char(2)
            sbResult.Append(Space(2))

            '8. deactive Date         char(8) ccyymmdd    
            sbResult.Append(getCCYYMMDDStringFromDate(.qdtpDeactiveDate.DateOnScreen))

            '7. spaces char(2)
            sbResult.Append(Space(2))

            '9. package code (char (5))
            Dim DPC As String() = .UcMFPackageCode1.GetValues(True)
            ' Only the first element returned by GetValues is sent.
            sbResult.Append(DPC(0))

            '10. package rules flag (char (1))
            sbResult.Append(.qcmbRulesFlag.SelectedValue.ToString)

            '11. amount rule (char(1))
            sbResult.Append(.qcmbAmountRule.SelectedValue.ToString)

            '12. section 125 (char(1))
            sbResult.Append(.qcmbSection125.SelectedValue.ToString)

            '13. Primary (char(1))
            sbResult.Append(.qcmbPrimary.SelectedValue.ToString)

            '14. Cobra (char(1))
            sbResult.Append(.qcmbCobra.SelectedValue.ToString)

        End With

        Return sbResult.ToString
    End Function


    ''' <summary>
    ''' The full message is written into msgSend: a fixed "00", the padded user numbers, 37 blanks,
    ''' a fixed program string and then GetData's fields. PadLeft only widens, so a UserDiNo of "7"
    ''' becomes "007", while a longer value is kept whole.
    ''' </summary>
    Public Overloads Shared Sub Send(ByRef msgSend As String)
        Dim mbr As String = "00"
        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim yr As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim pcb As String = "bm0400st.!pjsch.!pact         "
        Dim pdarea As String = ""
        ' Each pass adds one space, giving exactly 37.
        For i As Integer = 1 To 37
            pdarea += " "
        Next
        Dim mbrdata As String = frmReport.BM0400.GetData

        ' The part before pcb is 2+3+4+4+37 = 50 characters when no user value exceeds its padded
        ' width.
        msgSend = mbr & diNo & yr & site & pdarea & pcb & mbrdata
    End Sub


    ''' <summary>
    ''' Every entry goes back to the value set at load; the combos keep their data sources.
    ''' </summary>
    Public Sub ClearField()

        qtxtBxRpTitle.Text = ""
        qcmbMode.SelectedValue = "1"
        qcmbBxSsnMask.SelectedIndex = 0
        qdtpElectionDate.ClearDate()
        qdtpPostDate.ClearDate()
        qdtpDeactiveDate.ClearDate()
        qcmbRulesFlag.SelectedValue = "1"
        qcmbAmountRule.SelectedValue = " "
        UcMFPackageCode1.ClearField()
        qcmbSection125.SelectedValue = " "
        qcmbPrimary.SelectedValue = " "
        qcmbCobra.SelectedValue = " "

    End Sub

End Class
